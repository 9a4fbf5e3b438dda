Imports NetComponentes
Partial Class mdiPrincipal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = _
            New System.ComponentModel.ComponentResourceManager(GetType(mdiPrincipal))
        Dim CharStyle1 As NetComponentes.NetRichTextBox.CharStyle = New NetComponentes.NetRichTextBox.CharStyle
        Dim ParaLineSpacing1 As NetComponentes.NetRichTextBox.ParaLineSpacing = New NetComponentes.NetRichTextBox.ParaLineSpacing
        Dim ParaListStyle1 As NetComponentes.NetRichTextBox.ParaListStyle = New NetComponentes.NetRichTextBox.ParaListStyle
        Me.tssBase = New System.Windows.Forms.StatusStrip
        Me.ConfiguracionRegional = New System.Windows.Forms.ToolStripStatusLabel
        Me.Usuario = New System.Windows.Forms.ToolStripStatusLabel
        Me.Conexion = New System.Windows.Forms.ToolStripStatusLabel
        Me.Propietario = New System.Windows.Forms.ToolStripStatusLabel
        Me.Version = New System.Windows.Forms.ToolStripStatusLabel
        Me.mnuPrincipal = New System.Windows.Forms.MenuStrip
        Me.Sistema = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmPropietario = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmConfiguracion = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmItemFtp = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmItemCorreo = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmParámetros = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmLicencia = New System.Windows.Forms.ToolStripMenuItem
        Me.Accesos = New System.Windows.Forms.ToolStripMenuItem
        Me.UsuariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PerfilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ventanas = New System.Windows.Forms.ToolStripMenuItem
        Me.Salir = New System.Windows.Forms.ToolStripMenuItem
        Me.panelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnNotificacion_3 = New NetComponentes.NetButton(Me.components)
        Me.btnNotificacion_2 = New NetComponentes.NetButton(Me.components)
        Me.btnNotificacion_1 = New NetComponentes.NetButton(Me.components)
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.NetUsuarioBox = New NetComponentes.NetUsuarioBox(Me.components)
        Me.navPrincipal = New DevComponents.DotNetBar.NavigationPane
        Me.NavigationPanePanel8 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnAfip = New NetComponentes.NetButton(Me.components)
        Me.btnAfipWebService = New DevComponents.DotNetBar.ButtonItem
        Me.btnReportesFacturacion = New NetComponentes.NetButton(Me.components)
        Me.btnRFAdministracion = New DevComponents.DotNetBar.ButtonItem
        Me.btnCtasCtes = New NetComponentes.NetButton(Me.components)
        Me.btnCtasCtesAdministracion = New DevComponents.DotNetBar.ButtonItem
        Me.btnCtasCtesLiquidaciones = New DevComponents.DotNetBar.ButtonItem
        Me.btnTiposComprobantes = New NetComponentes.NetButton(Me.components)
        Me.btnAdministracionTiposComprobantes = New DevComponents.DotNetBar.ButtonItem
        Me.btnPuestos = New DevComponents.DotNetBar.ButtonItem
        Me.btnConceptos = New NetComponentes.NetButton(Me.components)
        Me.btnAdministracionConceptos = New DevComponents.DotNetBar.ButtonItem
        Me.btnTiposConceptos = New DevComponents.DotNetBar.ButtonItem
        Me.btnGruposConceptos = New DevComponents.DotNetBar.ButtonItem
        Me.btnTiposUnidades = New DevComponents.DotNetBar.ButtonItem
        Me.btnTiposAlicuotas = New DevComponents.DotNetBar.ButtonItem
        Me.btnFacturacion = New NetComponentes.NetButton(Me.components)
        Me.btnFacturador = New DevComponents.DotNetBar.ButtonItem
        Me.btnComprobantesEmitidos = New DevComponents.DotNetBar.ButtonItem
        Me.itemFacturacion = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel1 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.NavigationPanePanel11 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnFuentes = New NetComponentes.NetButton(Me.components)
        Me.btnFuentesBusquedas = New DevComponents.DotNetBar.ButtonItem
        Me.btnFuentesAdministracion = New DevComponents.DotNetBar.ButtonItem
        Me.btnArbol = New DevComponents.DotNetBar.ButtonItem
        Me.itemFuentes = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel9 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnActualizar = New NetComponentes.NetButton(Me.components)
        Me.btnActualizarNovedades = New DevComponents.DotNetBar.ButtonItem
        Me.itemActualizacion = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel6 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnFormulas = New NetComponentes.NetButton(Me.components)
        Me.btnGrupos = New NetComponentes.NetButton(Me.components)
        Me.itemFormulas = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel7 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnBackup = New NetComponentes.NetButton(Me.components)
        Me.ItemBackup = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel10 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnArchivos = New NetComponentes.NetButton(Me.components)
        Me.itemRepositorio = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel3 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnPaises = New NetComponentes.NetButton(Me.components)
        Me.btnPaisesAdministracion = New DevComponents.DotNetBar.ButtonItem
        Me.btnProvincias = New DevComponents.DotNetBar.ButtonItem
        Me.btnTiposDocumentos = New NetComponentes.NetButton(Me.components)
        Me.btnRelacionesLaborales = New NetComponentes.NetButton(Me.components)
        Me.btnProfesiones = New NetComponentes.NetButton(Me.components)
        Me.btnPersonas = New NetComponentes.NetButton(Me.components)
        Me.itemPersonas = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel2 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnReportesExpedientes = New NetComponentes.NetButton(Me.components)
        Me.btnTareasxExpedientes = New DevComponents.DotNetBar.ButtonItem
        Me.btnEstadosExpedientes = New NetComponentes.NetButton(Me.components)
        Me.btnOficinasJudiciales = New NetComponentes.NetButton(Me.components)
        Me.btnOficinas = New DevComponents.DotNetBar.ButtonItem
        Me.btnJurisdicciones = New DevComponents.DotNetBar.ButtonItem
        Me.btnFueros = New DevComponents.DotNetBar.ButtonItem
        Me.btnJuzgados = New DevComponents.DotNetBar.ButtonItem
        Me.btnTiposPruebas = New NetComponentes.NetButton(Me.components)
        Me.btnTiposPartes = New NetComponentes.NetButton(Me.components)
        Me.btnTiposActividades = New NetComponentes.NetButton(Me.components)
        Me.btnActividadesAdministracion = New DevComponents.DotNetBar.ButtonItem
        Me.btnCPCCSubtitulos = New DevComponents.DotNetBar.ButtonItem
        Me.btnCPCCTitulos = New DevComponents.DotNetBar.ButtonItem
        Me.btnCPCC = New DevComponents.DotNetBar.ButtonItem
        Me.btnTiposProcesos = New NetComponentes.NetButton(Me.components)
        Me.btnExpedientes = New NetComponentes.NetButton(Me.components)
        Me.btnExpedientesAdministracion = New DevComponents.DotNetBar.ButtonItem
        Me.btnExpedientesFormulas = New DevComponents.DotNetBar.ButtonItem
        Me.btnExpedientesEstadisticas = New DevComponents.DotNetBar.ButtonItem
        Me.btnExpedientesFormularios = New DevComponents.DotNetBar.ButtonItem
        Me.btnUnirPdf = New DevComponents.DotNetBar.ButtonItem
        Me.btnTareas = New DevComponents.DotNetBar.ButtonItem
        Me.itemExpedientes = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel4 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnDiasFeriados = New NetComponentes.NetButton(Me.components)
        Me.btnEventos = New NetComponentes.NetButton(Me.components)
        Me.btnCalendario = New NetComponentes.NetButton(Me.components)
        Me.itemAgenda = New DevComponents.DotNetBar.ButtonItem
        Me.NavigationPanePanel5 = New DevComponents.DotNetBar.NavigationPanePanel
        Me.btnFormularios = New NetComponentes.NetButton(Me.components)
        Me.btnDocumentos = New NetComponentes.NetButton(Me.components)
        Me.itemEscritos = New DevComponents.DotNetBar.ButtonItem
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tabInformacion = New System.Windows.Forms.TabControl
        Me.tbAgenda = New System.Windows.Forms.TabPage
        Me.CalendarView = New DevComponents.DotNetBar.Schedule.CalendarView
        Me.DateNavigator1 = New DevComponents.DotNetBar.Schedule.DateNavigator
        Me.tbNotas = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.dgNotas = New NetComponentes.NetDataGridView(Me.components)
        Me.imagennotas = New System.Windows.Forms.DataGridViewImageColumn
        Me.imagenmarca = New System.Windows.Forms.DataGridViewImageColumn
        Me.bnNotas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregar = New System.Windows.Forms.ToolStripButton
        Me.editar = New System.Windows.Forms.ToolStripButton
        Me.eliminar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.imprimir = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.txtBuscar = New System.Windows.Forms.ToolStripTextBox
        Me.btnBuscar = New System.Windows.Forms.ToolStripButton
        Me.txtTexto = New NetComponentes.NetRichTextBox(Me.components)
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.dsFormNotas = New torrotia.dsNotas
        Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.mnuEmergenteNotas = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmAgregarNota = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmEditarNota = New System.Windows.Forms.ToolStripMenuItem
        Me.dtmPrincipal = New DevComponents.DotNetBar.DotNetBarManager(Me.components)
        Me.DockSite4 = New DevComponents.DotNetBar.DockSite
        Me.DockSite1 = New DevComponents.DotNetBar.DockSite
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.PanelDockContainer1 = New DevComponents.DotNetBar.PanelDockContainer
        Me.DockContainerItem1 = New DevComponents.DotNetBar.DockContainerItem
        Me.DockSite2 = New DevComponents.DotNetBar.DockSite
        Me.DockSite8 = New DevComponents.DotNetBar.DockSite
        Me.DockSite5 = New DevComponents.DotNetBar.DockSite
        Me.DockSite6 = New DevComponents.DotNetBar.DockSite
        Me.DockSite7 = New DevComponents.DotNetBar.DockSite
        Me.DockSite3 = New DevComponents.DotNetBar.DockSite
        Me.ExPanel = New DevComponents.DotNetBar.ExpandablePanel
        Me.mnuEvento = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuAgregar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEliminar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActualizar = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSalir = New System.Windows.Forms.ToolStripMenuItem
        Me.Tabs = New System.Windows.Forms.TabControl
        Me.tssBase.SuspendLayout()
        Me.mnuPrincipal.SuspendLayout()
        Me.panelEx1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NetUsuarioBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navPrincipal.SuspendLayout()
        Me.NavigationPanePanel8.SuspendLayout()
        Me.NavigationPanePanel11.SuspendLayout()
        Me.NavigationPanePanel9.SuspendLayout()
        Me.NavigationPanePanel6.SuspendLayout()
        Me.NavigationPanePanel7.SuspendLayout()
        Me.NavigationPanePanel10.SuspendLayout()
        Me.NavigationPanePanel3.SuspendLayout()
        Me.NavigationPanePanel2.SuspendLayout()
        Me.NavigationPanePanel4.SuspendLayout()
        Me.NavigationPanePanel5.SuspendLayout()
        Me.tabInformacion.SuspendLayout()
        Me.tbAgenda.SuspendLayout()
        Me.tbNotas.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgNotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnNotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnNotas.SuspendLayout()
        CType(Me.dsFormNotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuEmergenteNotas.SuspendLayout()
        Me.DockSite1.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.PanelDockContainer1.SuspendLayout()
        Me.ExPanel.SuspendLayout()
        Me.mnuEvento.SuspendLayout()
        Me.SuspendLayout()
        '
        'tssBase
        '
        Me.tssBase.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfiguracionRegional, Me.Usuario, Me.Conexion, Me.Propietario, Me.Version})
        Me.tssBase.Location = New System.Drawing.Point(0, 663)
        Me.tssBase.Name = "tssBase"
        Me.tssBase.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.tssBase.Size = New System.Drawing.Size(843, 25)
        Me.tssBase.TabIndex = 9
        '
        'ConfiguracionRegional
        '
        Me.ConfiguracionRegional.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ConfiguracionRegional.Image = CType(resources.GetObject("ConfiguracionRegional.Image"), System.Drawing.Image)
        Me.ConfiguracionRegional.Name = "ConfiguracionRegional"
        Me.ConfiguracionRegional.Size = New System.Drawing.Size(20, 20)
        '
        'Usuario
        '
        Me.Usuario.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.Usuario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Usuario.Image = CType(resources.GetObject("Usuario.Image"), System.Drawing.Image)
        Me.Usuario.Name = "Usuario"
        Me.Usuario.Size = New System.Drawing.Size(67, 20)
        Me.Usuario.Text = "Usuario:"
        '
        'Conexion
        '
        Me.Conexion.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.Conexion.Image = CType(resources.GetObject("Conexion.Image"), System.Drawing.Image)
        Me.Conexion.Name = "Conexion"
        Me.Conexion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Conexion.Size = New System.Drawing.Size(80, 20)
        Me.Conexion.Text = "Conexión:"
        '
        'Propietario
        '
        Me.Propietario.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.Propietario.Image = CType(resources.GetObject("Propietario.Image"), System.Drawing.Image)
        Me.Propietario.Name = "Propietario"
        Me.Propietario.Size = New System.Drawing.Size(85, 20)
        Me.Propietario.Text = "Propietario"
        Me.Propietario.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'Version
        '
        Me.Version.Image = CType(resources.GetObject("Version.Image"), System.Drawing.Image)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(62, 20)
        Me.Version.Text = "Versión"
        '
        'mnuPrincipal
        '
        Me.mnuPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Sistema, Me.Accesos, Me.Ventanas, Me.Salir})
        Me.mnuPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.mnuPrincipal.MdiWindowListItem = Me.Ventanas
        Me.mnuPrincipal.Name = "mnuPrincipal"
        Me.mnuPrincipal.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.mnuPrincipal.Size = New System.Drawing.Size(843, 24)
        Me.mnuPrincipal.TabIndex = 10
        '
        'Sistema
        '
        Me.Sistema.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmPropietario, Me.tsmConfiguracion, Me.tsmParámetros, Me.tsmLicencia})
        Me.Sistema.Name = "Sistema"
        Me.Sistema.Size = New System.Drawing.Size(60, 20)
        Me.Sistema.Text = "&Sistema"
        '
        'tsmPropietario
        '
        Me.tsmPropietario.Image = CType(resources.GetObject("tsmPropietario.Image"), System.Drawing.Image)
        Me.tsmPropietario.Name = "tsmPropietario"
        Me.tsmPropietario.Size = New System.Drawing.Size(150, 22)
        Me.tsmPropietario.Text = "Propietario"
        '
        'tsmConfiguracion
        '
        Me.tsmConfiguracion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmItemFtp, Me.tsmItemCorreo})
        Me.tsmConfiguracion.Image = CType(resources.GetObject("tsmConfiguracion.Image"), System.Drawing.Image)
        Me.tsmConfiguracion.Name = "tsmConfiguracion"
        Me.tsmConfiguracion.Size = New System.Drawing.Size(150, 22)
        Me.tsmConfiguracion.Text = "Configuración"
        '
        'tsmItemFtp
        '
        Me.tsmItemFtp.Image = CType(resources.GetObject("tsmItemFtp.Image"), System.Drawing.Image)
        Me.tsmItemFtp.Name = "tsmItemFtp"
        Me.tsmItemFtp.Size = New System.Drawing.Size(170, 22)
        Me.tsmItemFtp.Text = "FTP"
        '
        'tsmItemCorreo
        '
        Me.tsmItemCorreo.Image = CType(resources.GetObject("tsmItemCorreo.Image"), System.Drawing.Image)
        Me.tsmItemCorreo.Name = "tsmItemCorreo"
        Me.tsmItemCorreo.Size = New System.Drawing.Size(170, 22)
        Me.tsmItemCorreo.Text = "Cuentas de correo"
        '
        'tsmParámetros
        '
        Me.tsmParámetros.Image = CType(resources.GetObject("tsmParámetros.Image"), System.Drawing.Image)
        Me.tsmParámetros.Name = "tsmParámetros"
        Me.tsmParámetros.Size = New System.Drawing.Size(150, 22)
        Me.tsmParámetros.Text = "&Parámetros"
        Me.tsmParámetros.Visible = False
        '
        'tsmLicencia
        '
        Me.tsmLicencia.Image = CType(resources.GetObject("tsmLicencia.Image"), System.Drawing.Image)
        Me.tsmLicencia.Name = "tsmLicencia"
        Me.tsmLicencia.Size = New System.Drawing.Size(150, 22)
        Me.tsmLicencia.Text = "&Licencia"
        '
        'Accesos
        '
        Me.Accesos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsuariosToolStripMenuItem, Me.PerfilesToolStripMenuItem})
        Me.Accesos.Name = "Accesos"
        Me.Accesos.Size = New System.Drawing.Size(62, 20)
        Me.Accesos.Text = "&Accesos"
        '
        'UsuariosToolStripMenuItem
        '
        Me.UsuariosToolStripMenuItem.Image = CType(resources.GetObject("UsuariosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UsuariosToolStripMenuItem.Name = "UsuariosToolStripMenuItem"
        Me.UsuariosToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.UsuariosToolStripMenuItem.Text = "&Usuarios"
        '
        'PerfilesToolStripMenuItem
        '
        Me.PerfilesToolStripMenuItem.Image = CType(resources.GetObject("PerfilesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PerfilesToolStripMenuItem.Name = "PerfilesToolStripMenuItem"
        Me.PerfilesToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.PerfilesToolStripMenuItem.Text = "&Perfiles"
        '
        'Ventanas
        '
        Me.Ventanas.Name = "Ventanas"
        Me.Ventanas.Size = New System.Drawing.Size(67, 20)
        Me.Ventanas.Text = "&Ventanas"
        '
        'Salir
        '
        Me.Salir.Name = "Salir"
        Me.Salir.Size = New System.Drawing.Size(41, 20)
        Me.Salir.Text = "&Salir"
        '
        'panelEx1
        '
        Me.panelEx1.Controls.Add(Me.PictureBox1)
        Me.panelEx1.Controls.Add(Me.btnNotificacion_3)
        Me.panelEx1.Controls.Add(Me.btnNotificacion_2)
        Me.panelEx1.Controls.Add(Me.btnNotificacion_1)
        Me.panelEx1.Controls.Add(Me.btnSalir)
        Me.panelEx1.Controls.Add(Me.NetUsuarioBox)
        Me.panelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelEx1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelEx1.Location = New System.Drawing.Point(0, 24)
        Me.panelEx1.Name = "panelEx1"
        Me.panelEx1.Size = New System.Drawing.Size(843, 30)
        Me.panelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.panelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.panelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.panelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.panelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.panelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.panelEx1.Style.GradientAngle = 90
        Me.panelEx1.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.panelEx1.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.panelEx1.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.panelEx1.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.panelEx1.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.panelEx1.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.panelEx1.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.panelEx1.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.panelEx1.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.panelEx1.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.panelEx1.TabIndex = 11
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(187, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'btnNotificacion_3
        '
        Me.btnNotificacion_3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNotificacion_3.Bloqueado = False
        Me.btnNotificacion_3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnNotificacion_3.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNotificacion_3.Enabled = False
        Me.btnNotificacion_3.Image = CType(resources.GetObject("btnNotificacion_3.Image"), System.Drawing.Image)
        Me.btnNotificacion_3.Location = New System.Drawing.Point(689, 0)
        Me.btnNotificacion_3.Name = "btnNotificacion_3"
        Me.btnNotificacion_3.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguno
        Me.btnNotificacion_3.ProcesoNombre = "btnNotificacion_3"
        Me.btnNotificacion_3.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.btnNotificacion_3.Size = New System.Drawing.Size(31, 30)
        Me.btnNotificacion_3.TabIndex = 6
        Me.btnNotificacion_3.TeclaAbreviada = Nothing
        Me.btnNotificacion_3.Tooltip = "Debe realizar backup..!"
        '
        'btnNotificacion_2
        '
        Me.btnNotificacion_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNotificacion_2.Bloqueado = False
        Me.btnNotificacion_2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnNotificacion_2.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNotificacion_2.Enabled = False
        Me.btnNotificacion_2.Image = CType(resources.GetObject("btnNotificacion_2.Image"), System.Drawing.Image)
        Me.btnNotificacion_2.Location = New System.Drawing.Point(720, 0)
        Me.btnNotificacion_2.Name = "btnNotificacion_2"
        Me.btnNotificacion_2.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguno
        Me.btnNotificacion_2.ProcesoNombre = "btnNotificacion_2"
        Me.btnNotificacion_2.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.btnNotificacion_2.Size = New System.Drawing.Size(31, 30)
        Me.btnNotificacion_2.TabIndex = 5
        Me.btnNotificacion_2.TeclaAbreviada = Nothing
        Me.btnNotificacion_2.Tooltip = "Eventos agendados ..!"
        '
        'btnNotificacion_1
        '
        Me.btnNotificacion_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNotificacion_1.Bloqueado = False
        Me.btnNotificacion_1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnNotificacion_1.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNotificacion_1.Enabled = False
        Me.btnNotificacion_1.Image = CType(resources.GetObject("btnNotificacion_1.Image"), System.Drawing.Image)
        Me.btnNotificacion_1.Location = New System.Drawing.Point(751, 0)
        Me.btnNotificacion_1.Name = "btnNotificacion_1"
        Me.btnNotificacion_1.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguno
        Me.btnNotificacion_1.ProcesoNombre = "btnNotificacion_1"
        Me.btnNotificacion_1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.btnNotificacion_1.Size = New System.Drawing.Size(31, 30)
        Me.btnNotificacion_1.TabIndex = 4
        Me.btnNotificacion_1.TeclaAbreviada = Nothing
        Me.btnNotificacion_1.Tooltip = "Actualizaciones pendientes..!"
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.Location = New System.Drawing.Point(782, 0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguno
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.btnSalir.Size = New System.Drawing.Size(31, 30)
        Me.btnSalir.TabIndex = 0
        Me.btnSalir.TeclaAbreviada = Nothing
        Me.btnSalir.Tooltip = "Salir..!"
        '
        'NetUsuarioBox
        '
        Me.NetUsuarioBox.BackColor = System.Drawing.Color.Transparent
        Me.NetUsuarioBox.Dock = System.Windows.Forms.DockStyle.Right
        Me.NetUsuarioBox.Image = CType(resources.GetObject("NetUsuarioBox.Image"), System.Drawing.Image)
        Me.NetUsuarioBox.Location = New System.Drawing.Point(813, 0)
        Me.NetUsuarioBox.Name = "NetUsuarioBox"
        Me.NetUsuarioBox.Size = New System.Drawing.Size(30, 30)
        Me.NetUsuarioBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.NetUsuarioBox.TabIndex = 0
        Me.NetUsuarioBox.TabStop = False
        Me.NetUsuarioBox.TipoImagen = NetComponentes.NetUsuarioBox.Identificador.Femenino
        '
        'navPrincipal
        '
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel2)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel1)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel11)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel9)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel6)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel7)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel10)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel3)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel4)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel5)
        Me.navPrincipal.Controls.Add(Me.NavigationPanePanel8)
        Me.navPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.navPrincipal.ItemPaddingBottom = 2
        Me.navPrincipal.ItemPaddingTop = 2
        Me.navPrincipal.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.itemExpedientes, Me.itemPersonas, Me.itemAgenda, Me.itemEscritos, Me.itemFormulas, Me.ItemBackup, Me.itemFacturacion, Me.itemActualizacion, Me.itemRepositorio, Me.itemFuentes})
        Me.navPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.navPrincipal.Name = "navPrincipal"
        Me.navPrincipal.NavigationBarHeight = 302
        Me.navPrincipal.Padding = New System.Windows.Forms.Padding(1)
        Me.navPrincipal.Size = New System.Drawing.Size(142, 583)
        Me.navPrincipal.TabIndex = 12
        '
        'navPrincipal.TitlePanel
        '
        Me.navPrincipal.TitlePanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.navPrincipal.TitlePanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.navPrincipal.TitlePanel.Location = New System.Drawing.Point(1, 1)
        Me.navPrincipal.TitlePanel.Name = "panelEx1"
        Me.navPrincipal.TitlePanel.Size = New System.Drawing.Size(140, 24)
        Me.navPrincipal.TitlePanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.navPrincipal.TitlePanel.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.navPrincipal.TitlePanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.navPrincipal.TitlePanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.navPrincipal.TitlePanel.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.navPrincipal.TitlePanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.navPrincipal.TitlePanel.Style.GradientAngle = 90
        Me.navPrincipal.TitlePanel.Style.MarginLeft = 4
        Me.navPrincipal.TitlePanel.TabIndex = 0
        Me.navPrincipal.TitlePanel.Text = "Expedientes"
        '
        'NavigationPanePanel8
        '
        Me.NavigationPanePanel8.Controls.Add(Me.btnAfip)
        Me.NavigationPanePanel8.Controls.Add(Me.btnReportesFacturacion)
        Me.NavigationPanePanel8.Controls.Add(Me.btnCtasCtes)
        Me.NavigationPanePanel8.Controls.Add(Me.btnTiposComprobantes)
        Me.NavigationPanePanel8.Controls.Add(Me.btnConceptos)
        Me.NavigationPanePanel8.Controls.Add(Me.btnFacturacion)
        Me.NavigationPanePanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel8.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel8.Name = "NavigationPanePanel8"
        Me.NavigationPanePanel8.ParentItem = Me.itemFacturacion
        Me.NavigationPanePanel8.Size = New System.Drawing.Size(140, 581)
        Me.NavigationPanePanel8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel8.Style.GradientAngle = 90
        Me.NavigationPanePanel8.TabIndex = 9
        '
        'btnAfip
        '
        Me.btnAfip.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAfip.Bloqueado = False
        Me.btnAfip.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAfip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAfip.ForeColor = System.Drawing.Color.Black
        Me.btnAfip.Image = CType(resources.GetObject("btnAfip.Image"), System.Drawing.Image)
        Me.btnAfip.ImageFixedSize = New System.Drawing.Size(50, 20)
        Me.btnAfip.Location = New System.Drawing.Point(0, 150)
        Me.btnAfip.Name = "btnAfip"
        Me.btnAfip.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnAfip.ProcesoNombre = "btnAfip"
        Me.btnAfip.Size = New System.Drawing.Size(140, 30)
        Me.btnAfip.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnAfip.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnAfipWebService})
        Me.btnAfip.TabIndex = 14
        Me.btnAfip.TeclaAbreviada = Nothing
        Me.btnAfip.Text = "Afip"
        Me.btnAfip.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnAfipWebService
        '
        Me.btnAfipWebService.Name = "btnAfipWebService"
        Me.btnAfipWebService.Text = "Web Service"
        '
        'btnReportesFacturacion
        '
        Me.btnReportesFacturacion.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReportesFacturacion.Bloqueado = False
        Me.btnReportesFacturacion.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnReportesFacturacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReportesFacturacion.ForeColor = System.Drawing.Color.Black
        Me.btnReportesFacturacion.Image = CType(resources.GetObject("btnReportesFacturacion.Image"), System.Drawing.Image)
        Me.btnReportesFacturacion.Location = New System.Drawing.Point(0, 120)
        Me.btnReportesFacturacion.Name = "btnReportesFacturacion"
        Me.btnReportesFacturacion.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnReportesFacturacion.ProcesoNombre = "btnReportesFacturacion"
        Me.btnReportesFacturacion.Size = New System.Drawing.Size(140, 30)
        Me.btnReportesFacturacion.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnReportesFacturacion.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnRFAdministracion})
        Me.btnReportesFacturacion.TabIndex = 13
        Me.btnReportesFacturacion.TeclaAbreviada = Nothing
        Me.btnReportesFacturacion.Text = "Reportes"
        Me.btnReportesFacturacion.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnRFAdministracion
        '
        Me.btnRFAdministracion.Name = "btnRFAdministracion"
        Me.btnRFAdministracion.Text = "Administración"
        '
        'btnCtasCtes
        '
        Me.btnCtasCtes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCtasCtes.Bloqueado = False
        Me.btnCtasCtes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnCtasCtes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCtasCtes.ForeColor = System.Drawing.Color.Black
        Me.btnCtasCtes.Image = CType(resources.GetObject("btnCtasCtes.Image"), System.Drawing.Image)
        Me.btnCtasCtes.Location = New System.Drawing.Point(0, 90)
        Me.btnCtasCtes.Name = "btnCtasCtes"
        Me.btnCtasCtes.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnCtasCtes.ProcesoNombre = "btnCtasCtes"
        Me.btnCtasCtes.Size = New System.Drawing.Size(140, 30)
        Me.btnCtasCtes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnCtasCtes.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnCtasCtesAdministracion, Me.btnCtasCtesLiquidaciones})
        Me.btnCtasCtes.TabIndex = 11
        Me.btnCtasCtes.TeclaAbreviada = Nothing
        Me.btnCtasCtes.Text = "Ctas. Ctes."
        Me.btnCtasCtes.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnCtasCtesAdministracion
        '
        Me.btnCtasCtesAdministracion.Name = "btnCtasCtesAdministracion"
        Me.btnCtasCtesAdministracion.Text = "Administración"
        '
        'btnCtasCtesLiquidaciones
        '
        Me.btnCtasCtesLiquidaciones.Name = "btnCtasCtesLiquidaciones"
        Me.btnCtasCtesLiquidaciones.Text = "Liquidaciones"
        '
        'btnTiposComprobantes
        '
        Me.btnTiposComprobantes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTiposComprobantes.Bloqueado = False
        Me.btnTiposComprobantes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTiposComprobantes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTiposComprobantes.ForeColor = System.Drawing.Color.Black
        Me.btnTiposComprobantes.Image = CType(resources.GetObject("btnTiposComprobantes.Image"), System.Drawing.Image)
        Me.btnTiposComprobantes.Location = New System.Drawing.Point(0, 60)
        Me.btnTiposComprobantes.Name = "btnTiposComprobantes"
        Me.btnTiposComprobantes.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnTiposComprobantes.ProcesoNombre = "btnTiposComprobantes"
        Me.btnTiposComprobantes.Size = New System.Drawing.Size(140, 30)
        Me.btnTiposComprobantes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnTiposComprobantes.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnAdministracionTiposComprobantes, Me.btnPuestos})
        Me.btnTiposComprobantes.TabIndex = 10
        Me.btnTiposComprobantes.TeclaAbreviada = Nothing
        Me.btnTiposComprobantes.Text = "Tipos Comprobantes"
        Me.btnTiposComprobantes.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnAdministracionTiposComprobantes
        '
        Me.btnAdministracionTiposComprobantes.Name = "btnAdministracionTiposComprobantes"
        Me.btnAdministracionTiposComprobantes.Text = "Administración"
        '
        'btnPuestos
        '
        Me.btnPuestos.Name = "btnPuestos"
        Me.btnPuestos.Text = "Puestos"
        '
        'btnConceptos
        '
        Me.btnConceptos.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnConceptos.Bloqueado = False
        Me.btnConceptos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnConceptos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConceptos.ForeColor = System.Drawing.Color.Black
        Me.btnConceptos.Image = CType(resources.GetObject("btnConceptos.Image"), System.Drawing.Image)
        Me.btnConceptos.Location = New System.Drawing.Point(0, 30)
        Me.btnConceptos.Name = "btnConceptos"
        Me.btnConceptos.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnConceptos.ProcesoNombre = "btnConceptos"
        Me.btnConceptos.Size = New System.Drawing.Size(140, 30)
        Me.btnConceptos.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnConceptos.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnAdministracionConceptos, Me.btnTiposConceptos, Me.btnGruposConceptos, Me.btnTiposUnidades, Me.btnTiposAlicuotas})
        Me.btnConceptos.TabIndex = 9
        Me.btnConceptos.TeclaAbreviada = Nothing
        Me.btnConceptos.Text = "Conceptos"
        Me.btnConceptos.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnAdministracionConceptos
        '
        Me.btnAdministracionConceptos.GlobalItem = False
        Me.btnAdministracionConceptos.Name = "btnAdministracionConceptos"
        Me.btnAdministracionConceptos.Text = "Administración"
        '
        'btnTiposConceptos
        '
        Me.btnTiposConceptos.Name = "btnTiposConceptos"
        Me.btnTiposConceptos.Text = "Tipos"
        '
        'btnGruposConceptos
        '
        Me.btnGruposConceptos.GlobalItem = False
        Me.btnGruposConceptos.Name = "btnGruposConceptos"
        Me.btnGruposConceptos.Text = "Grupos"
        '
        'btnTiposUnidades
        '
        Me.btnTiposUnidades.Name = "btnTiposUnidades"
        Me.btnTiposUnidades.Text = "Tipos de unidades"
        '
        'btnTiposAlicuotas
        '
        Me.btnTiposAlicuotas.Name = "btnTiposAlicuotas"
        Me.btnTiposAlicuotas.Text = "Tipos de alicuotas"
        '
        'btnFacturacion
        '
        Me.btnFacturacion.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnFacturacion.Bloqueado = False
        Me.btnFacturacion.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFacturacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFacturacion.ForeColor = System.Drawing.Color.Black
        Me.btnFacturacion.Image = CType(resources.GetObject("btnFacturacion.Image"), System.Drawing.Image)
        Me.btnFacturacion.Location = New System.Drawing.Point(0, 0)
        Me.btnFacturacion.Name = "btnFacturacion"
        Me.btnFacturacion.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnFacturacion.ProcesoNombre = "btnFacturacion"
        Me.btnFacturacion.Size = New System.Drawing.Size(140, 30)
        Me.btnFacturacion.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnFacturacion.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnFacturador, Me.btnComprobantesEmitidos})
        Me.btnFacturacion.TabIndex = 7
        Me.btnFacturacion.TeclaAbreviada = Nothing
        Me.btnFacturacion.Text = "Facturación"
        Me.btnFacturacion.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnFacturador
        '
        Me.btnFacturador.Name = "btnFacturador"
        Me.btnFacturador.Text = "Facturador"
        '
        'btnComprobantesEmitidos
        '
        Me.btnComprobantesEmitidos.Name = "btnComprobantesEmitidos"
        Me.btnComprobantesEmitidos.Text = "Comprobantes Emitidos"
        '
        'itemFacturacion
        '
        Me.itemFacturacion.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.itemFacturacion.Image = CType(resources.GetObject("itemFacturacion.Image"), System.Drawing.Image)
        Me.itemFacturacion.Name = "itemFacturacion"
        Me.itemFacturacion.OptionGroup = "navBar"
        Me.itemFacturacion.Text = "Facturación"
        '
        'NavigationPanePanel1
        '
        Me.NavigationPanePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel1.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel1.Name = "NavigationPanePanel1"
        Me.NavigationPanePanel1.ParentItem = Nothing
        Me.NavigationPanePanel1.Size = New System.Drawing.Size(140, 279)
        Me.NavigationPanePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.NavigationPanePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel1.Style.GradientAngle = 90
        Me.NavigationPanePanel1.TabIndex = 2
        '
        'NavigationPanePanel11
        '
        Me.NavigationPanePanel11.Controls.Add(Me.btnFuentes)
        Me.NavigationPanePanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel11.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel11.Name = "NavigationPanePanel11"
        Me.NavigationPanePanel11.ParentItem = Me.itemFuentes
        Me.NavigationPanePanel11.Size = New System.Drawing.Size(140, 279)
        Me.NavigationPanePanel11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel11.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel11.Style.GradientAngle = 90
        Me.NavigationPanePanel11.TabIndex = 12
        '
        'btnFuentes
        '
        Me.btnFuentes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnFuentes.Bloqueado = False
        Me.btnFuentes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFuentes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFuentes.ForeColor = System.Drawing.Color.Black
        Me.btnFuentes.Image = CType(resources.GetObject("btnFuentes.Image"), System.Drawing.Image)
        Me.btnFuentes.Location = New System.Drawing.Point(0, 0)
        Me.btnFuentes.Name = "btnFuentes"
        Me.btnFuentes.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnFuentes.ProcesoNombre = "btnFuentes"
        Me.btnFuentes.Size = New System.Drawing.Size(140, 30)
        Me.btnFuentes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnFuentes.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnFuentesBusquedas, Me.btnFuentesAdministracion, Me.btnArbol})
        Me.btnFuentes.TabIndex = 2
        Me.btnFuentes.TeclaAbreviada = Nothing
        Me.btnFuentes.Text = "Fuentes del derecho"
        Me.btnFuentes.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnFuentesBusquedas
        '
        Me.btnFuentesBusquedas.Name = "btnFuentesBusquedas"
        Me.btnFuentesBusquedas.Text = "Búsquedas"
        '
        'btnFuentesAdministracion
        '
        Me.btnFuentesAdministracion.GlobalItem = False
        Me.btnFuentesAdministracion.Name = "btnFuentesAdministracion"
        Me.btnFuentesAdministracion.Text = "Administración"
        '
        'btnArbol
        '
        Me.btnArbol.Name = "btnArbol"
        Me.btnArbol.Text = "Árbol"
        '
        'itemFuentes
        '
        Me.itemFuentes.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.itemFuentes.Image = CType(resources.GetObject("itemFuentes.Image"), System.Drawing.Image)
        Me.itemFuentes.Name = "itemFuentes"
        Me.itemFuentes.OptionGroup = "navBar"
        Me.itemFuentes.Text = "Fuentes"
        '
        'NavigationPanePanel9
        '
        Me.NavigationPanePanel9.Controls.Add(Me.btnActualizar)
        Me.NavigationPanePanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel9.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel9.Name = "NavigationPanePanel9"
        Me.NavigationPanePanel9.ParentItem = Me.itemActualizacion
        Me.NavigationPanePanel9.Size = New System.Drawing.Size(140, 279)
        Me.NavigationPanePanel9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel9.Style.GradientAngle = 90
        Me.NavigationPanePanel9.TabIndex = 10
        '
        'btnActualizar
        '
        Me.btnActualizar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnActualizar.Bloqueado = False
        Me.btnActualizar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnActualizar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.ForeColor = System.Drawing.Color.Black
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.Location = New System.Drawing.Point(0, 0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnActualizar.ProcesoNombre = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(140, 30)
        Me.btnActualizar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnActualizar.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnActualizarNovedades})
        Me.btnActualizar.TabIndex = 5
        Me.btnActualizar.TeclaAbreviada = Nothing
        Me.btnActualizar.Text = "Actualizar"
        Me.btnActualizar.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnActualizarNovedades
        '
        Me.btnActualizarNovedades.GlobalItem = False
        Me.btnActualizarNovedades.Name = "btnActualizarNovedades"
        Me.btnActualizarNovedades.Text = "Novedades"
        '
        'itemActualizacion
        '
        Me.itemActualizacion.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.itemActualizacion.Image = CType(resources.GetObject("itemActualizacion.Image"), System.Drawing.Image)
        Me.itemActualizacion.Name = "itemActualizacion"
        Me.itemActualizacion.OptionGroup = "navBar"
        Me.itemActualizacion.Text = "Actualización"
        '
        'NavigationPanePanel6
        '
        Me.NavigationPanePanel6.Controls.Add(Me.btnFormulas)
        Me.NavigationPanePanel6.Controls.Add(Me.btnGrupos)
        Me.NavigationPanePanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel6.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel6.Name = "NavigationPanePanel6"
        Me.NavigationPanePanel6.ParentItem = Me.itemFormulas
        Me.NavigationPanePanel6.Size = New System.Drawing.Size(140, 279)
        Me.NavigationPanePanel6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel6.Style.GradientAngle = 90
        Me.NavigationPanePanel6.TabIndex = 7
        '
        'btnFormulas
        '
        Me.btnFormulas.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnFormulas.Bloqueado = False
        Me.btnFormulas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFormulas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFormulas.ForeColor = System.Drawing.Color.Black
        Me.btnFormulas.Image = CType(resources.GetObject("btnFormulas.Image"), System.Drawing.Image)
        Me.btnFormulas.Location = New System.Drawing.Point(0, 30)
        Me.btnFormulas.Name = "btnFormulas"
        Me.btnFormulas.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnFormulas.ProcesoNombre = "btnFormulas"
        Me.btnFormulas.Size = New System.Drawing.Size(140, 30)
        Me.btnFormulas.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnFormulas.TabIndex = 3
        Me.btnFormulas.TeclaAbreviada = Nothing
        Me.btnFormulas.Text = "Fórmulas"
        Me.btnFormulas.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnGrupos
        '
        Me.btnGrupos.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnGrupos.Bloqueado = False
        Me.btnGrupos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnGrupos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrupos.ForeColor = System.Drawing.Color.Black
        Me.btnGrupos.Image = CType(resources.GetObject("btnGrupos.Image"), System.Drawing.Image)
        Me.btnGrupos.Location = New System.Drawing.Point(0, 0)
        Me.btnGrupos.Name = "btnGrupos"
        Me.btnGrupos.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnGrupos.ProcesoNombre = "btnGrupos"
        Me.btnGrupos.Size = New System.Drawing.Size(140, 30)
        Me.btnGrupos.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnGrupos.TabIndex = 4
        Me.btnGrupos.TeclaAbreviada = Nothing
        Me.btnGrupos.Text = "Grupos"
        Me.btnGrupos.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'itemFormulas
        '
        Me.itemFormulas.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.itemFormulas.Image = CType(resources.GetObject("itemFormulas.Image"), System.Drawing.Image)
        Me.itemFormulas.Name = "itemFormulas"
        Me.itemFormulas.OptionGroup = "navBar"
        Me.itemFormulas.Text = "Fórmulas"
        '
        'NavigationPanePanel7
        '
        Me.NavigationPanePanel7.Controls.Add(Me.btnBackup)
        Me.NavigationPanePanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel7.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel7.Name = "NavigationPanePanel7"
        Me.NavigationPanePanel7.ParentItem = Me.ItemBackup
        Me.NavigationPanePanel7.Size = New System.Drawing.Size(140, 279)
        Me.NavigationPanePanel7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel7.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel7.Style.GradientAngle = 90
        Me.NavigationPanePanel7.TabIndex = 8
        '
        'btnBackup
        '
        Me.btnBackup.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBackup.Bloqueado = False
        Me.btnBackup.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnBackup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackup.ForeColor = System.Drawing.Color.Black
        Me.btnBackup.Image = CType(resources.GetObject("btnBackup.Image"), System.Drawing.Image)
        Me.btnBackup.Location = New System.Drawing.Point(0, 0)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnBackup.ProcesoNombre = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(140, 30)
        Me.btnBackup.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnBackup.TabIndex = 5
        Me.btnBackup.TeclaAbreviada = Nothing
        Me.btnBackup.Text = "Backup"
        Me.btnBackup.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'ItemBackup
        '
        Me.ItemBackup.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ItemBackup.Image = CType(resources.GetObject("ItemBackup.Image"), System.Drawing.Image)
        Me.ItemBackup.Name = "ItemBackup"
        Me.ItemBackup.OptionGroup = "navBar"
        Me.ItemBackup.Text = "Backup"
        '
        'NavigationPanePanel10
        '
        Me.NavigationPanePanel10.Controls.Add(Me.btnArchivos)
        Me.NavigationPanePanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel10.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel10.Name = "NavigationPanePanel10"
        Me.NavigationPanePanel10.ParentItem = Me.itemRepositorio
        Me.NavigationPanePanel10.Size = New System.Drawing.Size(140, 279)
        Me.NavigationPanePanel10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel10.Style.GradientAngle = 90
        Me.NavigationPanePanel10.TabIndex = 11
        '
        'btnArchivos
        '
        Me.btnArchivos.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnArchivos.Bloqueado = False
        Me.btnArchivos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnArchivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnArchivos.ForeColor = System.Drawing.Color.Black
        Me.btnArchivos.Image = CType(resources.GetObject("btnArchivos.Image"), System.Drawing.Image)
        Me.btnArchivos.Location = New System.Drawing.Point(0, 0)
        Me.btnArchivos.Name = "btnArchivos"
        Me.btnArchivos.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnArchivos.ProcesoNombre = "btnArchivos"
        Me.btnArchivos.Size = New System.Drawing.Size(140, 30)
        Me.btnArchivos.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnArchivos.TabIndex = 5
        Me.btnArchivos.TeclaAbreviada = Nothing
        Me.btnArchivos.Text = "Archivos"
        Me.btnArchivos.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'itemRepositorio
        '
        Me.itemRepositorio.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.itemRepositorio.Image = CType(resources.GetObject("itemRepositorio.Image"), System.Drawing.Image)
        Me.itemRepositorio.Name = "itemRepositorio"
        Me.itemRepositorio.OptionGroup = "navBar"
        Me.itemRepositorio.Text = "Repositorio"
        '
        'NavigationPanePanel3
        '
        Me.NavigationPanePanel3.Controls.Add(Me.btnPaises)
        Me.NavigationPanePanel3.Controls.Add(Me.btnTiposDocumentos)
        Me.NavigationPanePanel3.Controls.Add(Me.btnRelacionesLaborales)
        Me.NavigationPanePanel3.Controls.Add(Me.btnProfesiones)
        Me.NavigationPanePanel3.Controls.Add(Me.btnPersonas)
        Me.NavigationPanePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel3.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel3.Name = "NavigationPanePanel3"
        Me.NavigationPanePanel3.ParentItem = Me.itemPersonas
        Me.NavigationPanePanel3.Size = New System.Drawing.Size(140, 279)
        Me.NavigationPanePanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel3.Style.GradientAngle = 90
        Me.NavigationPanePanel3.TabIndex = 4
        '
        'btnPaises
        '
        Me.btnPaises.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPaises.Bloqueado = False
        Me.btnPaises.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnPaises.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaises.ForeColor = System.Drawing.Color.Black
        Me.btnPaises.Image = CType(resources.GetObject("btnPaises.Image"), System.Drawing.Image)
        Me.btnPaises.Location = New System.Drawing.Point(0, 120)
        Me.btnPaises.Name = "btnPaises"
        Me.btnPaises.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnPaises.ProcesoNombre = "btnPaises"
        Me.btnPaises.Size = New System.Drawing.Size(140, 30)
        Me.btnPaises.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnPaises.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnPaisesAdministracion, Me.btnProvincias})
        Me.btnPaises.TabIndex = 7
        Me.btnPaises.TeclaAbreviada = Nothing
        Me.btnPaises.Text = "Paises"
        Me.btnPaises.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnPaisesAdministracion
        '
        Me.btnPaisesAdministracion.GlobalItem = False
        Me.btnPaisesAdministracion.Name = "btnPaisesAdministracion"
        Me.btnPaisesAdministracion.Text = "Administración"
        '
        'btnProvincias
        '
        Me.btnProvincias.Name = "btnProvincias"
        Me.btnProvincias.Text = "Provincias"
        '
        'btnTiposDocumentos
        '
        Me.btnTiposDocumentos.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTiposDocumentos.Bloqueado = False
        Me.btnTiposDocumentos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTiposDocumentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTiposDocumentos.ForeColor = System.Drawing.Color.Black
        Me.btnTiposDocumentos.Image = CType(resources.GetObject("btnTiposDocumentos.Image"), System.Drawing.Image)
        Me.btnTiposDocumentos.Location = New System.Drawing.Point(0, 90)
        Me.btnTiposDocumentos.Name = "btnTiposDocumentos"
        Me.btnTiposDocumentos.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnTiposDocumentos.ProcesoNombre = "btnTiposDocumentos"
        Me.btnTiposDocumentos.Size = New System.Drawing.Size(140, 30)
        Me.btnTiposDocumentos.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnTiposDocumentos.TabIndex = 6
        Me.btnTiposDocumentos.TeclaAbreviada = Nothing
        Me.btnTiposDocumentos.Text = "Tipos Documentos"
        Me.btnTiposDocumentos.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnRelacionesLaborales
        '
        Me.btnRelacionesLaborales.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRelacionesLaborales.Bloqueado = False
        Me.btnRelacionesLaborales.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnRelacionesLaborales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRelacionesLaborales.ForeColor = System.Drawing.Color.Black
        Me.btnRelacionesLaborales.Image = CType(resources.GetObject("btnRelacionesLaborales.Image"), System.Drawing.Image)
        Me.btnRelacionesLaborales.Location = New System.Drawing.Point(0, 60)
        Me.btnRelacionesLaborales.Name = "btnRelacionesLaborales"
        Me.btnRelacionesLaborales.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnRelacionesLaborales.ProcesoNombre = "btnRelacionesLaborales"
        Me.btnRelacionesLaborales.Size = New System.Drawing.Size(140, 30)
        Me.btnRelacionesLaborales.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnRelacionesLaborales.TabIndex = 5
        Me.btnRelacionesLaborales.TeclaAbreviada = Nothing
        Me.btnRelacionesLaborales.Text = "Relaciones Lab."
        Me.btnRelacionesLaborales.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnProfesiones
        '
        Me.btnProfesiones.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnProfesiones.Bloqueado = False
        Me.btnProfesiones.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnProfesiones.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProfesiones.ForeColor = System.Drawing.Color.Black
        Me.btnProfesiones.Image = CType(resources.GetObject("btnProfesiones.Image"), System.Drawing.Image)
        Me.btnProfesiones.Location = New System.Drawing.Point(0, 30)
        Me.btnProfesiones.Name = "btnProfesiones"
        Me.btnProfesiones.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnProfesiones.ProcesoNombre = "btnProfesiones"
        Me.btnProfesiones.Size = New System.Drawing.Size(140, 30)
        Me.btnProfesiones.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnProfesiones.TabIndex = 3
        Me.btnProfesiones.TeclaAbreviada = Nothing
        Me.btnProfesiones.Text = "Profesiones"
        Me.btnProfesiones.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnPersonas
        '
        Me.btnPersonas.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPersonas.Bloqueado = False
        Me.btnPersonas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnPersonas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPersonas.ForeColor = System.Drawing.Color.Black
        Me.btnPersonas.Image = CType(resources.GetObject("btnPersonas.Image"), System.Drawing.Image)
        Me.btnPersonas.Location = New System.Drawing.Point(0, 0)
        Me.btnPersonas.Name = "btnPersonas"
        Me.btnPersonas.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnPersonas.ProcesoNombre = "btnPersonas"
        Me.btnPersonas.Size = New System.Drawing.Size(140, 30)
        Me.btnPersonas.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnPersonas.TabIndex = 1
        Me.btnPersonas.TeclaAbreviada = Nothing
        Me.btnPersonas.Text = "Personas"
        Me.btnPersonas.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'itemPersonas
        '
        Me.itemPersonas.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.itemPersonas.Image = CType(resources.GetObject("itemPersonas.Image"), System.Drawing.Image)
        Me.itemPersonas.Name = "itemPersonas"
        Me.itemPersonas.OptionGroup = "navBar"
        Me.itemPersonas.Text = "Personas"
        '
        'NavigationPanePanel2
        '
        Me.NavigationPanePanel2.Controls.Add(Me.btnReportesExpedientes)
        Me.NavigationPanePanel2.Controls.Add(Me.btnEstadosExpedientes)
        Me.NavigationPanePanel2.Controls.Add(Me.btnOficinasJudiciales)
        Me.NavigationPanePanel2.Controls.Add(Me.btnTiposPruebas)
        Me.NavigationPanePanel2.Controls.Add(Me.btnTiposPartes)
        Me.NavigationPanePanel2.Controls.Add(Me.btnTiposActividades)
        Me.NavigationPanePanel2.Controls.Add(Me.btnTiposProcesos)
        Me.NavigationPanePanel2.Controls.Add(Me.btnExpedientes)
        Me.NavigationPanePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel2.Location = New System.Drawing.Point(1, 25)
        Me.NavigationPanePanel2.Name = "NavigationPanePanel2"
        Me.NavigationPanePanel2.ParentItem = Me.itemExpedientes
        Me.NavigationPanePanel2.Size = New System.Drawing.Size(140, 255)
        Me.NavigationPanePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel2.Style.GradientAngle = 90
        Me.NavigationPanePanel2.TabIndex = 3
        '
        'btnReportesExpedientes
        '
        Me.btnReportesExpedientes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReportesExpedientes.Bloqueado = False
        Me.btnReportesExpedientes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnReportesExpedientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReportesExpedientes.ForeColor = System.Drawing.Color.Black
        Me.btnReportesExpedientes.Image = CType(resources.GetObject("btnReportesExpedientes.Image"), System.Drawing.Image)
        Me.btnReportesExpedientes.Location = New System.Drawing.Point(0, 210)
        Me.btnReportesExpedientes.Name = "btnReportesExpedientes"
        Me.btnReportesExpedientes.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnReportesExpedientes.ProcesoNombre = "btnReportesExpedientes"
        Me.btnReportesExpedientes.Size = New System.Drawing.Size(140, 30)
        Me.btnReportesExpedientes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnReportesExpedientes.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnTareasxExpedientes})
        Me.btnReportesExpedientes.TabIndex = 19
        Me.btnReportesExpedientes.TeclaAbreviada = Nothing
        Me.btnReportesExpedientes.Text = "Reportes"
        Me.btnReportesExpedientes.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnTareasxExpedientes
        '
        Me.btnTareasxExpedientes.Name = "btnTareasxExpedientes"
        Me.btnTareasxExpedientes.Text = "Mis tareas x expediente"
        '
        'btnEstadosExpedientes
        '
        Me.btnEstadosExpedientes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEstadosExpedientes.Bloqueado = False
        Me.btnEstadosExpedientes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEstadosExpedientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEstadosExpedientes.ForeColor = System.Drawing.Color.Black
        Me.btnEstadosExpedientes.Image = CType(resources.GetObject("btnEstadosExpedientes.Image"), System.Drawing.Image)
        Me.btnEstadosExpedientes.Location = New System.Drawing.Point(0, 180)
        Me.btnEstadosExpedientes.Name = "btnEstadosExpedientes"
        Me.btnEstadosExpedientes.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnEstadosExpedientes.ProcesoNombre = "btnEstadosExpedientes"
        Me.btnEstadosExpedientes.Size = New System.Drawing.Size(140, 30)
        Me.btnEstadosExpedientes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnEstadosExpedientes.TabIndex = 18
        Me.btnEstadosExpedientes.TeclaAbreviada = Nothing
        Me.btnEstadosExpedientes.Text = "Estados"
        Me.btnEstadosExpedientes.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnOficinasJudiciales
        '
        Me.btnOficinasJudiciales.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnOficinasJudiciales.Bloqueado = False
        Me.btnOficinasJudiciales.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOficinasJudiciales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOficinasJudiciales.ForeColor = System.Drawing.Color.Black
        Me.btnOficinasJudiciales.Image = CType(resources.GetObject("btnOficinasJudiciales.Image"), System.Drawing.Image)
        Me.btnOficinasJudiciales.Location = New System.Drawing.Point(0, 150)
        Me.btnOficinasJudiciales.Name = "btnOficinasJudiciales"
        Me.btnOficinasJudiciales.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnOficinasJudiciales.ProcesoNombre = "btnOficinasJudiciales"
        Me.btnOficinasJudiciales.Size = New System.Drawing.Size(140, 30)
        Me.btnOficinasJudiciales.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnOficinasJudiciales.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnOficinas, Me.btnJurisdicciones, Me.btnFueros, Me.btnJuzgados})
        Me.btnOficinasJudiciales.TabIndex = 17
        Me.btnOficinasJudiciales.TeclaAbreviada = Nothing
        Me.btnOficinasJudiciales.Text = "Oficinas Judiciales"
        Me.btnOficinasJudiciales.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnOficinas
        '
        Me.btnOficinas.Name = "btnOficinas"
        Me.btnOficinas.Text = "Administración"
        '
        'btnJurisdicciones
        '
        Me.btnJurisdicciones.GlobalItem = False
        Me.btnJurisdicciones.Name = "btnJurisdicciones"
        Me.btnJurisdicciones.Text = "Jurisdicciones"
        '
        'btnFueros
        '
        Me.btnFueros.GlobalItem = False
        Me.btnFueros.Name = "btnFueros"
        Me.btnFueros.Text = "Fueros"
        '
        'btnJuzgados
        '
        Me.btnJuzgados.GlobalItem = False
        Me.btnJuzgados.Name = "btnJuzgados"
        Me.btnJuzgados.Text = "Juzgados"
        '
        'btnTiposPruebas
        '
        Me.btnTiposPruebas.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTiposPruebas.Bloqueado = False
        Me.btnTiposPruebas.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTiposPruebas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTiposPruebas.ForeColor = System.Drawing.Color.Black
        Me.btnTiposPruebas.Image = CType(resources.GetObject("btnTiposPruebas.Image"), System.Drawing.Image)
        Me.btnTiposPruebas.Location = New System.Drawing.Point(0, 120)
        Me.btnTiposPruebas.Name = "btnTiposPruebas"
        Me.btnTiposPruebas.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnTiposPruebas.ProcesoNombre = "btnTiposPruebas"
        Me.btnTiposPruebas.Size = New System.Drawing.Size(140, 30)
        Me.btnTiposPruebas.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnTiposPruebas.TabIndex = 16
        Me.btnTiposPruebas.TeclaAbreviada = Nothing
        Me.btnTiposPruebas.Text = "Tipos Pruebas"
        Me.btnTiposPruebas.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnTiposPartes
        '
        Me.btnTiposPartes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTiposPartes.Bloqueado = False
        Me.btnTiposPartes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTiposPartes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTiposPartes.ForeColor = System.Drawing.Color.Black
        Me.btnTiposPartes.Image = CType(resources.GetObject("btnTiposPartes.Image"), System.Drawing.Image)
        Me.btnTiposPartes.Location = New System.Drawing.Point(0, 90)
        Me.btnTiposPartes.Name = "btnTiposPartes"
        Me.btnTiposPartes.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnTiposPartes.ProcesoNombre = "btnTiposPartes"
        Me.btnTiposPartes.Size = New System.Drawing.Size(140, 30)
        Me.btnTiposPartes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnTiposPartes.TabIndex = 7
        Me.btnTiposPartes.TeclaAbreviada = Nothing
        Me.btnTiposPartes.Text = "Tipos Partes"
        Me.btnTiposPartes.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnTiposActividades
        '
        Me.btnTiposActividades.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTiposActividades.Bloqueado = False
        Me.btnTiposActividades.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTiposActividades.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTiposActividades.ForeColor = System.Drawing.Color.Black
        Me.btnTiposActividades.Image = CType(resources.GetObject("btnTiposActividades.Image"), System.Drawing.Image)
        Me.btnTiposActividades.Location = New System.Drawing.Point(0, 60)
        Me.btnTiposActividades.Name = "btnTiposActividades"
        Me.btnTiposActividades.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnTiposActividades.ProcesoNombre = "btnTiposActividades"
        Me.btnTiposActividades.Size = New System.Drawing.Size(140, 30)
        Me.btnTiposActividades.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnTiposActividades.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnActividadesAdministracion, Me.btnCPCCSubtitulos, Me.btnCPCCTitulos, Me.btnCPCC})
        Me.btnTiposActividades.TabIndex = 6
        Me.btnTiposActividades.TeclaAbreviada = Nothing
        Me.btnTiposActividades.Text = "Tipos Actividades"
        Me.btnTiposActividades.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnActividadesAdministracion
        '
        Me.btnActividadesAdministracion.GlobalItem = False
        Me.btnActividadesAdministracion.Name = "btnActividadesAdministracion"
        Me.btnActividadesAdministracion.Text = "Administración"
        '
        'btnCPCCSubtitulos
        '
        Me.btnCPCCSubtitulos.GlobalItem = False
        Me.btnCPCCSubtitulos.Name = "btnCPCCSubtitulos"
        Me.btnCPCCSubtitulos.Text = "CPCC y Otros / SubTitulos"
        '
        'btnCPCCTitulos
        '
        Me.btnCPCCTitulos.GlobalItem = False
        Me.btnCPCCTitulos.Name = "btnCPCCTitulos"
        Me.btnCPCCTitulos.Text = "CPCC y Otros / Titulos"
        '
        'btnCPCC
        '
        Me.btnCPCC.GlobalItem = False
        Me.btnCPCC.Name = "btnCPCC"
        Me.btnCPCC.Text = "CPCC y Otros"
        '
        'btnTiposProcesos
        '
        Me.btnTiposProcesos.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTiposProcesos.Bloqueado = False
        Me.btnTiposProcesos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnTiposProcesos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTiposProcesos.ForeColor = System.Drawing.Color.Black
        Me.btnTiposProcesos.Image = CType(resources.GetObject("btnTiposProcesos.Image"), System.Drawing.Image)
        Me.btnTiposProcesos.Location = New System.Drawing.Point(0, 30)
        Me.btnTiposProcesos.Name = "btnTiposProcesos"
        Me.btnTiposProcesos.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnTiposProcesos.ProcesoNombre = "btnTiposProcesos"
        Me.btnTiposProcesos.Size = New System.Drawing.Size(140, 30)
        Me.btnTiposProcesos.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnTiposProcesos.TabIndex = 4
        Me.btnTiposProcesos.TeclaAbreviada = Nothing
        Me.btnTiposProcesos.Text = "Tipos Procesos"
        Me.btnTiposProcesos.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnExpedientes
        '
        Me.btnExpedientes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExpedientes.Bloqueado = False
        Me.btnExpedientes.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnExpedientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExpedientes.ForeColor = System.Drawing.Color.Black
        Me.btnExpedientes.Image = CType(resources.GetObject("btnExpedientes.Image"), System.Drawing.Image)
        Me.btnExpedientes.Location = New System.Drawing.Point(0, 0)
        Me.btnExpedientes.Name = "btnExpedientes"
        Me.btnExpedientes.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnExpedientes.ProcesoNombre = "btnExpedientes"
        Me.btnExpedientes.Size = New System.Drawing.Size(140, 30)
        Me.btnExpedientes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnExpedientes.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnExpedientesAdministracion, Me.btnExpedientesFormulas, Me.btnExpedientesEstadisticas, Me.btnExpedientesFormularios, Me.btnUnirPdf, Me.btnTareas})
        Me.btnExpedientes.TabIndex = 2
        Me.btnExpedientes.TeclaAbreviada = Nothing
        Me.btnExpedientes.Text = "Expedientes"
        Me.btnExpedientes.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnExpedientesAdministracion
        '
        Me.btnExpedientesAdministracion.GlobalItem = False
        Me.btnExpedientesAdministracion.Name = "btnExpedientesAdministracion"
        Me.btnExpedientesAdministracion.Text = "Administración"
        '
        'btnExpedientesFormulas
        '
        Me.btnExpedientesFormulas.GlobalItem = False
        Me.btnExpedientesFormulas.Name = "btnExpedientesFormulas"
        Me.btnExpedientesFormulas.Text = "Fórmulas"
        '
        'btnExpedientesEstadisticas
        '
        Me.btnExpedientesEstadisticas.Name = "btnExpedientesEstadisticas"
        Me.btnExpedientesEstadisticas.Text = "Estadísticas"
        '
        'btnExpedientesFormularios
        '
        Me.btnExpedientesFormularios.Name = "btnExpedientesFormularios"
        Me.btnExpedientesFormularios.Text = "Formularios"
        '
        'btnUnirPdf
        '
        Me.btnUnirPdf.Name = "btnUnirPdf"
        Me.btnUnirPdf.Text = "Unir Pdf"
        '
        'btnTareas
        '
        Me.btnTareas.Name = "btnTareas"
        Me.btnTareas.Text = "Tareas"
        '
        'itemExpedientes
        '
        Me.itemExpedientes.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.itemExpedientes.Checked = True
        Me.itemExpedientes.Image = CType(resources.GetObject("itemExpedientes.Image"), System.Drawing.Image)
        Me.itemExpedientes.Name = "itemExpedientes"
        Me.itemExpedientes.OptionGroup = "navBar"
        Me.itemExpedientes.Text = "Expedientes"
        '
        'NavigationPanePanel4
        '
        Me.NavigationPanePanel4.Controls.Add(Me.btnDiasFeriados)
        Me.NavigationPanePanel4.Controls.Add(Me.btnEventos)
        Me.NavigationPanePanel4.Controls.Add(Me.btnCalendario)
        Me.NavigationPanePanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel4.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel4.Name = "NavigationPanePanel4"
        Me.NavigationPanePanel4.ParentItem = Me.itemAgenda
        Me.NavigationPanePanel4.Size = New System.Drawing.Size(140, 279)
        Me.NavigationPanePanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel4.Style.GradientAngle = 90
        Me.NavigationPanePanel4.TabIndex = 5
        '
        'btnDiasFeriados
        '
        Me.btnDiasFeriados.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDiasFeriados.Bloqueado = False
        Me.btnDiasFeriados.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnDiasFeriados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiasFeriados.ForeColor = System.Drawing.Color.Black
        Me.btnDiasFeriados.Image = CType(resources.GetObject("btnDiasFeriados.Image"), System.Drawing.Image)
        Me.btnDiasFeriados.Location = New System.Drawing.Point(0, 60)
        Me.btnDiasFeriados.Name = "btnDiasFeriados"
        Me.btnDiasFeriados.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnDiasFeriados.ProcesoNombre = "btnDiasFeriados"
        Me.btnDiasFeriados.Size = New System.Drawing.Size(140, 30)
        Me.btnDiasFeriados.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnDiasFeriados.TabIndex = 6
        Me.btnDiasFeriados.TeclaAbreviada = Nothing
        Me.btnDiasFeriados.Text = "Feriados"
        Me.btnDiasFeriados.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnEventos
        '
        Me.btnEventos.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEventos.Bloqueado = False
        Me.btnEventos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEventos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEventos.ForeColor = System.Drawing.Color.Black
        Me.btnEventos.Image = CType(resources.GetObject("btnEventos.Image"), System.Drawing.Image)
        Me.btnEventos.Location = New System.Drawing.Point(0, 30)
        Me.btnEventos.Name = "btnEventos"
        Me.btnEventos.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnEventos.ProcesoNombre = "btnEventos"
        Me.btnEventos.Size = New System.Drawing.Size(140, 30)
        Me.btnEventos.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnEventos.TabIndex = 5
        Me.btnEventos.TeclaAbreviada = Nothing
        Me.btnEventos.Text = "Eventos"
        Me.btnEventos.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnCalendario
        '
        Me.btnCalendario.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCalendario.Bloqueado = False
        Me.btnCalendario.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnCalendario.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalendario.ForeColor = System.Drawing.Color.Black
        Me.btnCalendario.Image = CType(resources.GetObject("btnCalendario.Image"), System.Drawing.Image)
        Me.btnCalendario.Location = New System.Drawing.Point(0, 0)
        Me.btnCalendario.Name = "btnCalendario"
        Me.btnCalendario.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnCalendario.ProcesoNombre = "btnCalendario"
        Me.btnCalendario.Size = New System.Drawing.Size(140, 30)
        Me.btnCalendario.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnCalendario.TabIndex = 3
        Me.btnCalendario.TeclaAbreviada = Nothing
        Me.btnCalendario.Text = "Calendario"
        Me.btnCalendario.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'itemAgenda
        '
        Me.itemAgenda.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.itemAgenda.Image = CType(resources.GetObject("itemAgenda.Image"), System.Drawing.Image)
        Me.itemAgenda.Name = "itemAgenda"
        Me.itemAgenda.OptionGroup = "navBar"
        Me.itemAgenda.Text = "Agenda"
        '
        'NavigationPanePanel5
        '
        Me.NavigationPanePanel5.Controls.Add(Me.btnFormularios)
        Me.NavigationPanePanel5.Controls.Add(Me.btnDocumentos)
        Me.NavigationPanePanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel5.Location = New System.Drawing.Point(1, 1)
        Me.NavigationPanePanel5.Name = "NavigationPanePanel5"
        Me.NavigationPanePanel5.ParentItem = Me.itemEscritos
        Me.NavigationPanePanel5.Size = New System.Drawing.Size(140, 279)
        Me.NavigationPanePanel5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.NavigationPanePanel5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.NavigationPanePanel5.Style.GradientAngle = 90
        Me.NavigationPanePanel5.TabIndex = 6
        '
        'btnFormularios
        '
        Me.btnFormularios.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnFormularios.Bloqueado = False
        Me.btnFormularios.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnFormularios.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFormularios.ForeColor = System.Drawing.Color.Black
        Me.btnFormularios.Image = CType(resources.GetObject("btnFormularios.Image"), System.Drawing.Image)
        Me.btnFormularios.Location = New System.Drawing.Point(0, 30)
        Me.btnFormularios.Name = "btnFormularios"
        Me.btnFormularios.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnFormularios.ProcesoNombre = "btnFormularios"
        Me.btnFormularios.Size = New System.Drawing.Size(140, 30)
        Me.btnFormularios.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnFormularios.TabIndex = 3
        Me.btnFormularios.TeclaAbreviada = Nothing
        Me.btnFormularios.Text = "Formularios"
        Me.btnFormularios.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'btnDocumentos
        '
        Me.btnDocumentos.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDocumentos.Bloqueado = False
        Me.btnDocumentos.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnDocumentos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDocumentos.ForeColor = System.Drawing.Color.Black
        Me.btnDocumentos.Image = CType(resources.GetObject("btnDocumentos.Image"), System.Drawing.Image)
        Me.btnDocumentos.Location = New System.Drawing.Point(0, 0)
        Me.btnDocumentos.Name = "btnDocumentos"
        Me.btnDocumentos.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnDocumentos.ProcesoNombre = "btnDocumentos"
        Me.btnDocumentos.Size = New System.Drawing.Size(140, 30)
        Me.btnDocumentos.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnDocumentos.TabIndex = 2
        Me.btnDocumentos.TeclaAbreviada = Nothing
        Me.btnDocumentos.Text = "Documentos"
        Me.btnDocumentos.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'itemEscritos
        '
        Me.itemEscritos.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.itemEscritos.Image = CType(resources.GetObject("itemEscritos.Image"), System.Drawing.Image)
        Me.itemEscritos.Name = "itemEscritos"
        Me.itemEscritos.OptionGroup = "navBar"
        Me.itemEscritos.Text = "Escritos"
        '
        'NotifyIcon
        '
        Me.NotifyIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon.Visible = True
        '
        'tabInformacion
        '
        Me.tabInformacion.Controls.Add(Me.tbAgenda)
        Me.tabInformacion.Controls.Add(Me.tbNotas)
        Me.tabInformacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabInformacion.Location = New System.Drawing.Point(0, 26)
        Me.tabInformacion.Multiline = True
        Me.tabInformacion.Name = "tabInformacion"
        Me.tabInformacion.SelectedIndex = 0
        Me.tabInformacion.Size = New System.Drawing.Size(692, 0)
        Me.tabInformacion.TabIndex = 2
        '
        'tbAgenda
        '
        Me.tbAgenda.Controls.Add(Me.CalendarView)
        Me.tbAgenda.Controls.Add(Me.DateNavigator1)
        Me.tbAgenda.Location = New System.Drawing.Point(4, 40)
        Me.tbAgenda.Name = "tbAgenda"
        Me.tbAgenda.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAgenda.Size = New System.Drawing.Size(684, 0)
        Me.tbAgenda.TabIndex = 0
        Me.tbAgenda.Text = "Agenda"
        Me.tbAgenda.UseVisualStyleBackColor = True
        '
        'CalendarView
        '
        Me.CalendarView.BackgroundStyle.Class = ""
        Me.CalendarView.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CalendarView.ContainerControlProcessDialogKey = True
        Me.CalendarView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalendarView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalendarView.Is24HourFormat = True
        Me.CalendarView.Location = New System.Drawing.Point(3, 33)
        Me.CalendarView.Name = "CalendarView"
        Me.CalendarView.SelectedView = DevComponents.DotNetBar.Schedule.eCalendarView.Day
        Me.CalendarView.Size = New System.Drawing.Size(678, 0)
        Me.CalendarView.TabIndex = 21
        Me.CalendarView.TimeIndicator.BorderColor = System.Drawing.Color.Empty
        Me.CalendarView.TimeIndicator.Tag = Nothing
        Me.CalendarView.TimeSlotDuration = 30
        '
        'DateNavigator1
        '
        Me.DateNavigator1.CalendarView = Me.CalendarView
        Me.DateNavigator1.CanvasColor = System.Drawing.SystemColors.Control
        Me.DateNavigator1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DateNavigator1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateNavigator1.Location = New System.Drawing.Point(3, 3)
        Me.DateNavigator1.Name = "DateNavigator1"
        Me.DateNavigator1.Size = New System.Drawing.Size(678, 30)
        Me.DateNavigator1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.DateNavigator1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateNavigator1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateNavigator1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.DateNavigator1.Style.GradientAngle = 90
        Me.DateNavigator1.TabIndex = 19
        '
        'tbNotas
        '
        Me.tbNotas.Controls.Add(Me.SplitContainer1)
        Me.tbNotas.Location = New System.Drawing.Point(4, 40)
        Me.tbNotas.Name = "tbNotas"
        Me.tbNotas.Padding = New System.Windows.Forms.Padding(3)
        Me.tbNotas.Size = New System.Drawing.Size(684, 0)
        Me.tbNotas.TabIndex = 1
        Me.tbNotas.Text = "Mis Notas"
        Me.tbNotas.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgNotas)
        Me.SplitContainer1.Panel1.Controls.Add(Me.bnNotas)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtTexto)
        Me.SplitContainer1.Size = New System.Drawing.Size(678, 0)
        Me.SplitContainer1.SplitterDistance = 433
        Me.SplitContainer1.TabIndex = 32
        '
        'dgNotas
        '
        Me.dgNotas.AllowUserToAddRows = False
        Me.dgNotas.AllowUserToDeleteRows = False
        Me.dgNotas.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgNotas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgNotas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgNotas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagennotas, Me.imagenmarca})
        Me.dgNotas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgNotas.Location = New System.Drawing.Point(0, 31)
        Me.dgNotas.MultiSelect = False
        Me.dgNotas.Name = "dgNotas"
        Me.dgNotas.ReadOnly = True
        Me.dgNotas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgNotas.Size = New System.Drawing.Size(433, 0)
        Me.dgNotas.TabIndex = 34
        '
        'imagennotas
        '
        Me.imagennotas.HeaderText = ""
        Me.imagennotas.Image = CType(resources.GetObject("imagennotas.Image"), System.Drawing.Image)
        Me.imagennotas.Name = "imagennotas"
        Me.imagennotas.ReadOnly = True
        Me.imagennotas.Visible = False
        Me.imagennotas.Width = 50
        '
        'imagenmarca
        '
        Me.imagenmarca.HeaderText = ""
        Me.imagenmarca.Name = "imagenmarca"
        Me.imagenmarca.ReadOnly = True
        Me.imagenmarca.Width = 50
        '
        'bnNotas
        '
        Me.bnNotas.AddNewItem = Nothing
        Me.bnNotas.BackColor = System.Drawing.Color.White
        Me.bnNotas.CountItem = Nothing
        Me.bnNotas.DeleteItem = Nothing
        Me.bnNotas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregar, Me.editar, Me.eliminar, Me.ToolStripSeparator1, Me.imprimir, Me.ToolStripSeparator2, Me.txtBuscar, Me.btnBuscar})
        Me.bnNotas.Location = New System.Drawing.Point(0, 0)
        Me.bnNotas.MoveFirstItem = Nothing
        Me.bnNotas.MoveLastItem = Nothing
        Me.bnNotas.MoveNextItem = Nothing
        Me.bnNotas.MovePreviousItem = Nothing
        Me.bnNotas.Name = "bnNotas"
        Me.bnNotas.PositionItem = Nothing
        Me.bnNotas.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnNotas.Size = New System.Drawing.Size(433, 31)
        Me.bnNotas.TabIndex = 30
        '
        'agregar
        '
        Me.agregar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.agregar.Image = CType(resources.GetObject("agregar.Image"), System.Drawing.Image)
        Me.agregar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.agregar.Name = "agregar"
        Me.agregar.Size = New System.Drawing.Size(23, 28)
        Me.agregar.Text = "Agregar"
        '
        'editar
        '
        Me.editar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.editar.Image = CType(resources.GetObject("editar.Image"), System.Drawing.Image)
        Me.editar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editar.Name = "editar"
        Me.editar.Size = New System.Drawing.Size(23, 28)
        Me.editar.Text = "Editar"
        '
        'eliminar
        '
        Me.eliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.eliminar.Image = CType(resources.GetObject("eliminar.Image"), System.Drawing.Image)
        Me.eliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.eliminar.Name = "eliminar"
        Me.eliminar.Size = New System.Drawing.Size(23, 28)
        Me.eliminar.Text = "Eliminar"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'imprimir
        '
        Me.imprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.imprimir.Image = CType(resources.GetObject("imprimir.Image"), System.Drawing.Image)
        Me.imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.imprimir.Name = "imprimir"
        Me.imprimir.Size = New System.Drawing.Size(23, 28)
        Me.imprimir.Text = "ToolStripButton1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'txtBuscar
        '
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(250, 31)
        '
        'btnBuscar
        '
        Me.btnBuscar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnBuscar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(28, 28)
        Me.btnBuscar.ToolTipText = "Buscar"
        '
        'txtTexto
        '
        Me.txtTexto.AcceptsTab = True
        Me.txtTexto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTexto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTexto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTexto.Location = New System.Drawing.Point(0, 0)
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.ReadOnly = True
        CharStyle1.Bold = False
        CharStyle1.Italic = False
        CharStyle1.Link = False
        CharStyle1.Strikeout = False
        CharStyle1.Underline = False
        Me.txtTexto.SelectionCharStyle = CharStyle1
        Me.txtTexto.SelectionFont2 = New System.Drawing.Font("Microsoft Sans Serif", 0.05!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Inch)
        ParaLineSpacing1.ExactSpacing = 0
        ParaLineSpacing1.SpacingStyle = NetComponentes.NetRichTextBox.ParaLineSpacing.LineSpacingStyle.Exact
        Me.txtTexto.SelectionLineSpacing = ParaLineSpacing1
        ParaListStyle1.BulletCharCode = CType(0, Short)
        ParaListStyle1.NumberingStart = CType(0, Short)
        ParaListStyle1.Style = NetComponentes.NetRichTextBox.ParaListStyle.ListStyle.Numbers
        ParaListStyle1.Type = NetComponentes.NetRichTextBox.ParaListStyle.ListType.No
        Me.txtTexto.SelectionListType = ParaListStyle1
        Me.txtTexto.SelectionOffsetType = NetComponentes.NetRichTextBox.OffsetType.Characters_Sup
        Me.txtTexto.SelectionSpaceAfter = 0
        Me.txtTexto.SelectionSpaceBefore = 0
        Me.txtTexto.Size = New System.Drawing.Size(241, 0)
        Me.txtTexto.TabIndex = 1
        Me.txtTexto.Text = ""
        '
        'Timer
        '
        Me.Timer.Interval = 300000
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "add-icon.png")
        Me.ImageList.Images.SetKeyName(1, "delete-icon.png")
        Me.ImageList.Images.SetKeyName(2, "accept-icon.png")
        Me.ImageList.Images.SetKeyName(3, "arrow-refresh-icon.png")
        Me.ImageList.Images.SetKeyName(4, "clear-icon.png")
        Me.ImageList.Images.SetKeyName(5, "help-icon.png")
        Me.ImageList.Images.SetKeyName(6, "premium-support-icon.png")
        Me.ImageList.Images.SetKeyName(7, "door-out-icon.png")
        Me.ImageList.Images.SetKeyName(8, "disk-icon.png")
        Me.ImageList.Images.SetKeyName(9, "printer-icon.png")
        Me.ImageList.Images.SetKeyName(10, "setting-tools-icon.png")
        Me.ImageList.Images.SetKeyName(11, "page-copy-icon.png")
        Me.ImageList.Images.SetKeyName(12, "cancel-icon.png")
        Me.ImageList.Images.SetKeyName(13, "lock-icon.png")
        Me.ImageList.Images.SetKeyName(14, "change-password-icon.png")
        Me.ImageList.Images.SetKeyName(15, "flag-red-icon.png")
        Me.ImageList.Images.SetKeyName(16, "bullet-white-icon.png")
        Me.ImageList.Images.SetKeyName(17, "globe-model-icon.png")
        Me.ImageList.Images.SetKeyName(18, "connect-icon.png")
        '
        'dsFormNotas
        '
        Me.dsFormNotas.DataSetName = "dsNotas"
        Me.dsFormNotas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
        '
        'mnuEmergenteNotas
        '
        Me.mnuEmergenteNotas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAgregarNota, Me.tsmEditarNota})
        Me.mnuEmergenteNotas.Name = "mnuEmergenteNotas"
        Me.mnuEmergenteNotas.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.mnuEmergenteNotas.Size = New System.Drawing.Size(144, 48)
        '
        'tsmAgregarNota
        '
        Me.tsmAgregarNota.Image = CType(resources.GetObject("tsmAgregarNota.Image"), System.Drawing.Image)
        Me.tsmAgregarNota.Name = "tsmAgregarNota"
        Me.tsmAgregarNota.Size = New System.Drawing.Size(143, 22)
        Me.tsmAgregarNota.Text = "Agregar nota"
        '
        'tsmEditarNota
        '
        Me.tsmEditarNota.Image = CType(resources.GetObject("tsmEditarNota.Image"), System.Drawing.Image)
        Me.tsmEditarNota.Name = "tsmEditarNota"
        Me.tsmEditarNota.Size = New System.Drawing.Size(143, 22)
        Me.tsmEditarNota.Text = "Editar nota"
        Me.tsmEditarNota.Visible = False
        '
        'dtmPrincipal
        '
        Me.dtmPrincipal.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.dtmPrincipal.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.dtmPrincipal.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.dtmPrincipal.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.dtmPrincipal.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.dtmPrincipal.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.dtmPrincipal.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlY)
        Me.dtmPrincipal.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.dtmPrincipal.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.dtmPrincipal.BottomDockSite = Me.DockSite4
        Me.dtmPrincipal.EnableFullSizeDock = False
        Me.dtmPrincipal.LeftDockSite = Me.DockSite1
        Me.dtmPrincipal.ParentForm = Me
        Me.dtmPrincipal.RightDockSite = Me.DockSite2
        Me.dtmPrincipal.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.dtmPrincipal.ToolbarBottomDockSite = Me.DockSite8
        Me.dtmPrincipal.ToolbarLeftDockSite = Me.DockSite5
        Me.dtmPrincipal.ToolbarRightDockSite = Me.DockSite6
        Me.dtmPrincipal.ToolbarTopDockSite = Me.DockSite7
        Me.dtmPrincipal.TopDockSite = Me.DockSite3
        '
        'DockSite4
        '
        Me.DockSite4.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DockSite4.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
        Me.DockSite4.Location = New System.Drawing.Point(0, 688)
        Me.DockSite4.Name = "DockSite4"
        Me.DockSite4.Size = New System.Drawing.Size(843, 0)
        Me.DockSite4.TabIndex = 19
        Me.DockSite4.TabStop = False
        '
        'DockSite1
        '
        Me.DockSite1.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite1.Controls.Add(Me.Bar1)
        Me.DockSite1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockSite1.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer(New DevComponents.DotNetBar.DocumentBaseContainer() {New DevComponents.DotNetBar.DocumentBarContainer(Me.Bar1, 148, 609)}, DevComponents.DotNetBar.eOrientation.Horizontal)
        Me.DockSite1.Location = New System.Drawing.Point(0, 54)
        Me.DockSite1.Name = "DockSite1"
        Me.DockSite1.Size = New System.Drawing.Size(151, 609)
        Me.DockSite1.TabIndex = 16
        Me.DockSite1.TabStop = False
        '
        'Bar1
        '
        Me.Bar1.AccessibleDescription = "DotNetBar Bar (Bar1)"
        Me.Bar1.AccessibleName = "DotNetBar Bar"
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar1.AutoSyncBarCaption = True
        Me.Bar1.CloseSingleTab = True
        Me.Bar1.Controls.Add(Me.PanelDockContainer1)
        Me.Bar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar1.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DockContainerItem1})
        Me.Bar1.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(148, 609)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.Bar1.TabIndex = 0
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "DockContainerItem1"
        '
        'PanelDockContainer1
        '
        Me.PanelDockContainer1.Controls.Add(Me.navPrincipal)
        Me.PanelDockContainer1.Location = New System.Drawing.Point(3, 23)
        Me.PanelDockContainer1.Name = "PanelDockContainer1"
        Me.PanelDockContainer1.Size = New System.Drawing.Size(142, 583)
        Me.PanelDockContainer1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelDockContainer1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelDockContainer1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelDockContainer1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelDockContainer1.Style.GradientAngle = 90
        Me.PanelDockContainer1.TabIndex = 0
        '
        'DockContainerItem1
        '
        Me.DockContainerItem1.Control = Me.PanelDockContainer1
        Me.DockContainerItem1.Name = "DockContainerItem1"
        Me.DockContainerItem1.Text = "DockContainerItem1"
        '
        'DockSite2
        '
        Me.DockSite2.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockSite2.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
        Me.DockSite2.Location = New System.Drawing.Point(843, 54)
        Me.DockSite2.Name = "DockSite2"
        Me.DockSite2.Size = New System.Drawing.Size(0, 609)
        Me.DockSite2.TabIndex = 17
        Me.DockSite2.TabStop = False
        '
        'DockSite8
        '
        Me.DockSite8.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DockSite8.Location = New System.Drawing.Point(0, 688)
        Me.DockSite8.Name = "DockSite8"
        Me.DockSite8.Size = New System.Drawing.Size(843, 0)
        Me.DockSite8.TabIndex = 23
        Me.DockSite8.TabStop = False
        '
        'DockSite5
        '
        Me.DockSite5.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite5.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockSite5.Location = New System.Drawing.Point(0, 0)
        Me.DockSite5.Name = "DockSite5"
        Me.DockSite5.Size = New System.Drawing.Size(0, 688)
        Me.DockSite5.TabIndex = 20
        Me.DockSite5.TabStop = False
        '
        'DockSite6
        '
        Me.DockSite6.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite6.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockSite6.Location = New System.Drawing.Point(843, 0)
        Me.DockSite6.Name = "DockSite6"
        Me.DockSite6.Size = New System.Drawing.Size(0, 688)
        Me.DockSite6.TabIndex = 21
        Me.DockSite6.TabStop = False
        '
        'DockSite7
        '
        Me.DockSite7.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite7.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockSite7.Location = New System.Drawing.Point(0, 0)
        Me.DockSite7.Name = "DockSite7"
        Me.DockSite7.Size = New System.Drawing.Size(843, 0)
        Me.DockSite7.TabIndex = 22
        Me.DockSite7.TabStop = False
        '
        'DockSite3
        '
        Me.DockSite3.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite3.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockSite3.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer
        Me.DockSite3.Location = New System.Drawing.Point(0, 0)
        Me.DockSite3.Name = "DockSite3"
        Me.DockSite3.Size = New System.Drawing.Size(843, 0)
        Me.DockSite3.TabIndex = 18
        Me.DockSite3.TabStop = False
        '
        'ExPanel
        '
        Me.ExPanel.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExPanel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.ExPanel.Controls.Add(Me.tabInformacion)
        Me.ExPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ExPanel.Expanded = False
        Me.ExPanel.ExpandedBounds = New System.Drawing.Rectangle(151, 54, 692, 344)
        Me.ExPanel.Location = New System.Drawing.Point(151, 54)
        Me.ExPanel.Name = "ExPanel"
        Me.ExPanel.Size = New System.Drawing.Size(692, 26)
        Me.ExPanel.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExPanel.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExPanel.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExPanel.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExPanel.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExPanel.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExPanel.Style.GradientAngle = 90
        Me.ExPanel.TabIndex = 25
        Me.ExPanel.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExPanel.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExPanel.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExPanel.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExPanel.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExPanel.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExPanel.TitleStyle.GradientAngle = 90
        Me.ExPanel.TitleText = "Title Bar"
        '
        'mnuEvento
        '
        Me.mnuEvento.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAgregar, Me.mnuEliminar, Me.mnuEditar, Me.mnuActualizar, Me.ToolStripSeparator3, Me.mnuSalir})
        Me.mnuEvento.Name = "mnuEvento"
        Me.mnuEvento.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuEvento.Size = New System.Drawing.Size(127, 120)
        '
        'mnuAgregar
        '
        Me.mnuAgregar.Image = CType(resources.GetObject("mnuAgregar.Image"), System.Drawing.Image)
        Me.mnuAgregar.Name = "mnuAgregar"
        Me.mnuAgregar.Size = New System.Drawing.Size(126, 22)
        Me.mnuAgregar.Text = "&Agregar"
        '
        'mnuEliminar
        '
        Me.mnuEliminar.Image = CType(resources.GetObject("mnuEliminar.Image"), System.Drawing.Image)
        Me.mnuEliminar.Name = "mnuEliminar"
        Me.mnuEliminar.Size = New System.Drawing.Size(126, 22)
        Me.mnuEliminar.Text = "&Eliminar"
        '
        'mnuEditar
        '
        Me.mnuEditar.Image = CType(resources.GetObject("mnuEditar.Image"), System.Drawing.Image)
        Me.mnuEditar.Name = "mnuEditar"
        Me.mnuEditar.Size = New System.Drawing.Size(126, 22)
        Me.mnuEditar.Text = "Editar"
        '
        'mnuActualizar
        '
        Me.mnuActualizar.Image = CType(resources.GetObject("mnuActualizar.Image"), System.Drawing.Image)
        Me.mnuActualizar.Name = "mnuActualizar"
        Me.mnuActualizar.Size = New System.Drawing.Size(126, 22)
        Me.mnuActualizar.Text = "Actualizar"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(123, 6)
        '
        'mnuSalir
        '
        Me.mnuSalir.Image = CType(resources.GetObject("mnuSalir.Image"), System.Drawing.Image)
        Me.mnuSalir.Name = "mnuSalir"
        Me.mnuSalir.Size = New System.Drawing.Size(126, 22)
        Me.mnuSalir.Text = "&Salir"
        '
        'Tabs
        '
        Me.Tabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.Tabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tabs.ImageList = Me.ImageList
        Me.Tabs.Location = New System.Drawing.Point(151, 80)
        Me.Tabs.Name = "Tabs"
        Me.Tabs.SelectedIndex = 0
        Me.Tabs.ShowToolTips = True
        Me.Tabs.Size = New System.Drawing.Size(692, 583)
        Me.Tabs.TabIndex = 27
        '
        'mdiPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(843, 688)
        Me.Controls.Add(Me.Tabs)
        Me.Controls.Add(Me.ExPanel)
        Me.Controls.Add(Me.DockSite2)
        Me.Controls.Add(Me.DockSite1)
        Me.Controls.Add(Me.panelEx1)
        Me.Controls.Add(Me.mnuPrincipal)
        Me.Controls.Add(Me.tssBase)
        Me.Controls.Add(Me.DockSite3)
        Me.Controls.Add(Me.DockSite4)
        Me.Controls.Add(Me.DockSite5)
        Me.Controls.Add(Me.DockSite6)
        Me.Controls.Add(Me.DockSite7)
        Me.Controls.Add(Me.DockSite8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "mdiPrincipal"
        Me.Text = "mdiPrincipal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tssBase.ResumeLayout(False)
        Me.tssBase.PerformLayout()
        Me.mnuPrincipal.ResumeLayout(False)
        Me.mnuPrincipal.PerformLayout()
        Me.panelEx1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetUsuarioBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navPrincipal.ResumeLayout(False)
        Me.NavigationPanePanel8.ResumeLayout(False)
        Me.NavigationPanePanel11.ResumeLayout(False)
        Me.NavigationPanePanel9.ResumeLayout(False)
        Me.NavigationPanePanel6.ResumeLayout(False)
        Me.NavigationPanePanel7.ResumeLayout(False)
        Me.NavigationPanePanel10.ResumeLayout(False)
        Me.NavigationPanePanel3.ResumeLayout(False)
        Me.NavigationPanePanel2.ResumeLayout(False)
        Me.NavigationPanePanel4.ResumeLayout(False)
        Me.NavigationPanePanel5.ResumeLayout(False)
        Me.tabInformacion.ResumeLayout(False)
        Me.tbAgenda.ResumeLayout(False)
        Me.tbNotas.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgNotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnNotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnNotas.ResumeLayout(False)
        Me.bnNotas.PerformLayout()
        CType(Me.dsFormNotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuEmergenteNotas.ResumeLayout(False)
        Me.DockSite1.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.PanelDockContainer1.ResumeLayout(False)
        Me.ExPanel.ResumeLayout(False)
        Me.mnuEvento.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
