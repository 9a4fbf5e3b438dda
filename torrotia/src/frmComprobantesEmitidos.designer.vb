Partial Class frmComprobantesEmitidos
    Inherits torrotia.frmABM

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComprobantesEmitidos))
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.tabComprobantes = New System.Windows.Forms.TabControl()
        Me.tbGeneral = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtLeyendaAdicional = New NetComponentes.NetTextBox(Me.components)
        Me.bnGeneral = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.reimprimir = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtImpNeto = New NetComponentes.NetTextBox(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtImpAlicuota = New NetComponentes.NetTextBox(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtImpDescuento = New NetComponentes.NetTextBox(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPorDescuento = New NetComponentes.NetTextBox(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtImpBruto = New NetComponentes.NetTextBox(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.boxTiposDocumentos = New NetComponentes.NetComboBox(Me.components)
        Me.txtNroDocumento = New NetComponentes.NetTextBox(Me.components)
        Me.txtNombre = New NetComponentes.NetTextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDireccion = New NetComponentes.NetTextBox(Me.components)
        Me.boxTiposResponsables = New NetComponentes.NetComboBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.boxProvincias = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.txtCodigoPostal = New NetComponentes.NetTextBox(Me.components)
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtLocalidad = New NetComponentes.NetTextBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCiudad = New NetComponentes.NetTextBox(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.chekActivo = New System.Windows.Forms.CheckBox()
        Me.txtNroComprobante = New NetComponentes.NetTextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.boxPuestos = New NetComponentes.NetComboBox(Me.components)
        Me.txtFecha = New NetComponentes.NetTextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbConceptos = New System.Windows.Forms.TabPage()
        Me.dgcomprobantesdetalles = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenadjuntos = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnConceptos = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.anular = New System.Windows.Forms.ToolStripButton()
        Me.tbComprobantes = New System.Windows.Forms.TabPage()
        Me.dgComprobantes = New NetComponentes.NetDataGridView(Me.components)
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.tbAfip = New System.Windows.Forms.TabPage()
        Me.tabAfip = New System.Windows.Forms.TabControl()
        Me.tbAfip_1 = New System.Windows.Forms.TabPage()
        Me.bnAfip = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.VerificarAfip = New System.Windows.Forms.ToolStripButton()
        Me.txtCae = New NetComponentes.NetTextBox(Me.components)
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtCodigoBarras = New NetComponentes.NetTextBox(Me.components)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtFechaVencimiento = New NetComponentes.NetTextBox(Me.components)
        Me.tbAlicuotas = New System.Windows.Forms.TabPage()
        Me.dgComprobantesAlicuotas = New NetComponentes.NetDataGridView(Me.components)
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.tbFormasPagos = New System.Windows.Forms.TabPage()
        Me.dgComprobantesFormasPagos = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenformaspagos = New System.Windows.Forms.DataGridViewImageColumn()
        Me.NetArchivos = New NetComponentes.NetManejodeArchivos(Me.components)
        Me.dsFormComprobantesEmitidos = New torrotia.dsComprobantesEmitidos()
        Me.btnReporteComprobantesEmitidos = New DevComponents.DotNetBar.ButtonItem()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabComprobantes.SuspendLayout()
        Me.tbGeneral.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.bnGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnGeneral.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbConceptos.SuspendLayout()
        CType(Me.dgcomprobantesdetalles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnConceptos.SuspendLayout()
        Me.tbComprobantes.SuspendLayout()
        CType(Me.dgComprobantes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbAfip.SuspendLayout()
        Me.tabAfip.SuspendLayout()
        Me.tbAfip_1.SuspendLayout()
        CType(Me.bnAfip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnAfip.SuspendLayout()
        Me.tbAlicuotas.SuspendLayout()
        CType(Me.dgComprobantesAlicuotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbFormasPagos.SuspendLayout()
        CType(Me.dgComprobantesFormasPagos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormComprobantesEmitidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Bar1
        Me.Bar1.Size = New System.Drawing.Size(755, 50)
        'tbBuscar
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        Me.tbBuscar.Size = New System.Drawing.Size(741, 21)
        'btnAgregar
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAgregar.Text = "&Agregar"
        Me.btnAgregar.Visible = False
        'btnEditar
        Me.btnEditar.Image = CType(resources.GetObject("btnEditar.Image"), System.Drawing.Image)
        Me.btnEditar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEditar.Text = "&Editar"
        'btnDuplicar
        Me.btnDuplicar.Image = CType(resources.GetObject("btnDuplicar.Image"), System.Drawing.Image)
        Me.btnDuplicar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnDuplicar.Text = "&Duplicar"
        Me.btnDuplicar.Visible = False
        'ImageList
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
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
        Me.ImageList.Images.SetKeyName(15, "tick-icon.png")
        Me.ImageList.Images.SetKeyName(16, "cross-icon.png")
        Me.ImageList.Images.SetKeyName(17, "account-balances-icon.png")
        Me.ImageList.Images.SetKeyName(18, "money-icon.png")
        Me.ImageList.Images.SetKeyName(19, "bullet-white-icon.png")
        Me.ImageList.Images.SetKeyName(20, "transmit-blue-icon.png")
        'btnRefrescar
        Me.btnRefrescar.Image = CType(resources.GetObject("btnRefrescar.Image"), System.Drawing.Image)
        Me.btnRefrescar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRefrescar.Text = "&Refrescar"
        'btnEliminar
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEliminar.Text = "&Eliminar"
        'btnCancelar
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCancelar.Text = "&Cancelar"
        'btnGuardar
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnGuardar.Text = "&Guardar"
        'tbResultado
        Me.tbResultado.Size = New System.Drawing.Size(741, 412)
        'tbEdicion
        Me.tbEdicion.Controls.Add(Me.tabComprobantes)
        Me.tbEdicion.Size = New System.Drawing.Size(741, 412)
        'ImagenListABM
        Me.ImagenListABM.ImageStream = CType(resources.GetObject("ImagenListABM.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagenListABM.Images.SetKeyName(0, "red-icon.png")
        Me.ImagenListABM.Images.SetKeyName(1, "green-icon.png")
        Me.ImagenListABM.Images.SetKeyName(2, "orange-icon.png")
        Me.ImagenListABM.Images.SetKeyName(3, "yellow-icon.png")
        'btnSalir
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSalir.Text = "&Salir"
        'btnSoporte
        Me.btnSoporte.Image = CType(resources.GetObject("btnSoporte.Image"), System.Drawing.Image)
        Me.btnSoporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSoporte.Text = "&Soporte"
        'btnAyuda
        Me.btnAyuda.Image = CType(resources.GetObject("btnAyuda.Image"), System.Drawing.Image)
        Me.btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAyuda.Text = "&Ayuda"
        'btnReporte
        Me.btnReporte.Image = CType(resources.GetObject("btnReporte.Image"), System.Drawing.Image)
        Me.btnReporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnReporte.Text = "&Reporte"
        'txtBuscar
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.Todos
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(0, 0)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(741, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 7
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.Busqueda
        'tabComprobantes
        Me.tabComprobantes.Controls.Add(Me.tbGeneral)
        Me.tabComprobantes.Controls.Add(Me.tbConceptos)
        Me.tabComprobantes.Controls.Add(Me.tbComprobantes)
        Me.tabComprobantes.Controls.Add(Me.tbAfip)
        Me.tabComprobantes.Controls.Add(Me.tbAlicuotas)
        Me.tabComprobantes.Controls.Add(Me.tbFormasPagos)
        Me.tabComprobantes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabComprobantes.Location = New System.Drawing.Point(0, 0)
        Me.tabComprobantes.Name = "tabComprobantes"
        Me.tabComprobantes.SelectedIndex = 0
        Me.tabComprobantes.Size = New System.Drawing.Size(741, 412)
        Me.tabComprobantes.TabIndex = 0
        'tbGeneral
        Me.tbGeneral.Controls.Add(Me.GroupBox4)
        Me.tbGeneral.Controls.Add(Me.bnGeneral)
        Me.tbGeneral.Controls.Add(Me.GroupBox3)
        Me.tbGeneral.Controls.Add(Me.GroupBox2)
        Me.tbGeneral.Controls.Add(Me.GroupBox1)
        Me.tbGeneral.Location = New System.Drawing.Point(4, 22)
        Me.tbGeneral.Name = "tbGeneral"
        Me.tbGeneral.Size = New System.Drawing.Size(733, 386)
        Me.tbGeneral.TabIndex = 0
        Me.tbGeneral.Text = "General"
        Me.tbGeneral.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.txtLeyendaAdicional)
        Me.GroupBox4.Location = New System.Drawing.Point(468, 261)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(247, 147)
        Me.GroupBox4.TabIndex = 94
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Otros:"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(7, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 13)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Leyenda adicional:"
        'txtLeyendaAdicional
        Me.txtLeyendaAdicional.ArchivoFiltro = Nothing
        Me.txtLeyendaAdicional.Border.Class = "TextBoxBorder"
        Me.txtLeyendaAdicional.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLeyendaAdicional.ButtonCustom.Image = CType(resources.GetObject("txtLeyendaAdicional.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtLeyendaAdicional.ButtonCustom.Visible = True
        Me.txtLeyendaAdicional.EsRequerido = False
        Me.txtLeyendaAdicional.Location = New System.Drawing.Point(7, 36)
        Me.txtLeyendaAdicional.MinLength = 0
        Me.txtLeyendaAdicional.Multiline = True
        Me.txtLeyendaAdicional.Name = "txtLeyendaAdicional"
        Me.txtLeyendaAdicional.Size = New System.Drawing.Size(232, 105)
        Me.txtLeyendaAdicional.SoloNumeros = False
        Me.txtLeyendaAdicional.TabIndex = 0
        Me.txtLeyendaAdicional.TablaCampo = Nothing
        Me.txtLeyendaAdicional.TablaNombre = Nothing
        Me.txtLeyendaAdicional.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtLeyendaAdicional.UsaMenuContextual = False
        Me.txtLeyendaAdicional.ValidarCampoClave = False
        'bnGeneral
        Me.bnGeneral.AddNewItem = Nothing
        Me.bnGeneral.CountItem = Nothing
        Me.bnGeneral.DeleteItem = Nothing
        Me.bnGeneral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.reimprimir})
        Me.bnGeneral.Location = New System.Drawing.Point(0, 0)
        Me.bnGeneral.MoveFirstItem = Nothing
        Me.bnGeneral.MoveLastItem = Nothing
        Me.bnGeneral.MoveNextItem = Nothing
        Me.bnGeneral.MovePreviousItem = Nothing
        Me.bnGeneral.Name = "bnGeneral"
        Me.bnGeneral.PositionItem = Nothing
        Me.bnGeneral.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnGeneral.Size = New System.Drawing.Size(733, 25)
        Me.bnGeneral.TabIndex = 93
        Me.bnGeneral.Text = "BindingNavigator1"
        'reimprimir
        Me.reimprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.reimprimir.Image = CType(resources.GetObject("reimprimir.Image"), System.Drawing.Image)
        Me.reimprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.reimprimir.Name = "reimprimir"
        Me.reimprimir.Size = New System.Drawing.Size(23, 22)
        Me.reimprimir.Text = "Reimprimir"
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.txtImpNeto)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.txtImpAlicuota)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtImpDescuento)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtPorDescuento)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.txtImpBruto)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(467, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(248, 230)
        Me.GroupBox3.TabIndex = 92
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Importes:"
        'txtImpNeto
        Me.txtImpNeto.ArchivoFiltro = Nothing
        Me.txtImpNeto.Border.Class = "TextBoxBorder"
        Me.txtImpNeto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtImpNeto.ButtonCustom.Image = CType(resources.GetObject("txtImpNeto.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtImpNeto.ButtonCustom.Visible = True
        Me.txtImpNeto.EsRequerido = False
        Me.txtImpNeto.Location = New System.Drawing.Point(84, 134)
        Me.txtImpNeto.MinLength = 0
        Me.txtImpNeto.Name = "txtImpNeto"
        Me.txtImpNeto.Size = New System.Drawing.Size(156, 22)
        Me.txtImpNeto.SoloNumeros = False
        Me.txtImpNeto.TabIndex = 15
        Me.txtImpNeto.TablaCampo = Nothing
        Me.txtImpNeto.TablaNombre = Nothing
        Me.txtImpNeto.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtImpNeto.UsaMenuContextual = False
        Me.txtImpNeto.ValidarCampoClave = False
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(29, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Imp. Neto:"
        'txtImpAlicuota
        Me.txtImpAlicuota.ArchivoFiltro = Nothing
        Me.txtImpAlicuota.Border.Class = "TextBoxBorder"
        Me.txtImpAlicuota.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtImpAlicuota.ButtonCustom.Image = CType(resources.GetObject("txtImpAlicuota.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtImpAlicuota.ButtonCustom.Visible = True
        Me.txtImpAlicuota.EsRequerido = False
        Me.txtImpAlicuota.Location = New System.Drawing.Point(84, 108)
        Me.txtImpAlicuota.MinLength = 0
        Me.txtImpAlicuota.Name = "txtImpAlicuota"
        Me.txtImpAlicuota.Size = New System.Drawing.Size(156, 22)
        Me.txtImpAlicuota.SoloNumeros = False
        Me.txtImpAlicuota.TabIndex = 13
        Me.txtImpAlicuota.TablaCampo = Nothing
        Me.txtImpAlicuota.TablaNombre = Nothing
        Me.txtImpAlicuota.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtImpAlicuota.UsaMenuContextual = False
        Me.txtImpAlicuota.ValidarCampoClave = False
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 110)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Imp. Alicuota:"
        'txtImpDescuento
        Me.txtImpDescuento.ArchivoFiltro = Nothing
        Me.txtImpDescuento.Border.Class = "TextBoxBorder"
        Me.txtImpDescuento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtImpDescuento.ButtonCustom.Image = CType(resources.GetObject("txtImpDescuento.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtImpDescuento.ButtonCustom.Visible = True
        Me.txtImpDescuento.EsRequerido = False
        Me.txtImpDescuento.Location = New System.Drawing.Point(84, 80)
        Me.txtImpDescuento.MinLength = 0
        Me.txtImpDescuento.Name = "txtImpDescuento"
        Me.txtImpDescuento.Size = New System.Drawing.Size(156, 22)
        Me.txtImpDescuento.SoloNumeros = False
        Me.txtImpDescuento.TabIndex = 11
        Me.txtImpDescuento.TablaCampo = Nothing
        Me.txtImpDescuento.TablaNombre = Nothing
        Me.txtImpDescuento.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtImpDescuento.UsaMenuContextual = False
        Me.txtImpDescuento.ValidarCampoClave = False
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(24, 82)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Imp. Desc.:"
        'txtPorDescuento
        Me.txtPorDescuento.ArchivoFiltro = Nothing
        Me.txtPorDescuento.Border.Class = "TextBoxBorder"
        Me.txtPorDescuento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPorDescuento.ButtonCustom.Image = CType(resources.GetObject("txtPorDescuento.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtPorDescuento.ButtonCustom.Visible = True
        Me.txtPorDescuento.EsRequerido = False
        Me.txtPorDescuento.Location = New System.Drawing.Point(84, 54)
        Me.txtPorDescuento.MinLength = 0
        Me.txtPorDescuento.Name = "txtPorDescuento"
        Me.txtPorDescuento.Size = New System.Drawing.Size(156, 22)
        Me.txtPorDescuento.SoloNumeros = False
        Me.txtPorDescuento.TabIndex = 9
        Me.txtPorDescuento.TablaCampo = Nothing
        Me.txtPorDescuento.TablaNombre = Nothing
        Me.txtPorDescuento.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtPorDescuento.UsaMenuContextual = False
        Me.txtPorDescuento.ValidarCampoClave = False
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(35, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "% Desc.:"
        'txtImpBruto
        Me.txtImpBruto.ArchivoFiltro = Nothing
        Me.txtImpBruto.Border.Class = "TextBoxBorder"
        Me.txtImpBruto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtImpBruto.ButtonCustom.Image = CType(resources.GetObject("txtImpBruto.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtImpBruto.ButtonCustom.Visible = True
        Me.txtImpBruto.EsRequerido = False
        Me.txtImpBruto.Location = New System.Drawing.Point(84, 26)
        Me.txtImpBruto.MinLength = 0
        Me.txtImpBruto.Name = "txtImpBruto"
        Me.txtImpBruto.Size = New System.Drawing.Size(156, 22)
        Me.txtImpBruto.SoloNumeros = False
        Me.txtImpBruto.TabIndex = 7
        Me.txtImpBruto.TablaCampo = Nothing
        Me.txtImpBruto.TablaNombre = Nothing
        Me.txtImpBruto.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtImpBruto.UsaMenuContextual = False
        Me.txtImpBruto.ValidarCampoClave = False
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(49, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Bruto:"
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.boxTiposDocumentos)
        Me.GroupBox2.Controls.Add(Me.txtNroDocumento)
        Me.GroupBox2.Controls.Add(Me.txtNombre)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtDireccion)
        Me.GroupBox2.Controls.Add(Me.boxTiposResponsables)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.boxProvincias)
        Me.GroupBox2.Controls.Add(Me.txtCodigoPostal)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtLocalidad)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtCiudad)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(454, 264)
        Me.GroupBox2.TabIndex = 91
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cliente:"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(26, 215)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 13)
        Me.Label21.TabIndex = 91
        Me.Label21.Text = "Tipo Doc.:"
        'boxTiposDocumentos
        Me.boxTiposDocumentos.EsRequerido = False
        Me.boxTiposDocumentos.FormattingEnabled = True
        Me.boxTiposDocumentos.Location = New System.Drawing.Point(84, 215)
        Me.boxTiposDocumentos.ModoBusqueda = False
        Me.boxTiposDocumentos.Name = "boxTiposDocumentos"
        Me.boxTiposDocumentos.Size = New System.Drawing.Size(343, 21)
        Me.boxTiposDocumentos.TabIndex = 92
        Me.boxTiposDocumentos.TablaCampo = Nothing
        Me.boxTiposDocumentos.TablaNombre = Nothing
        'txtNroDocumento
        Me.txtNroDocumento.ArchivoFiltro = Nothing
        Me.txtNroDocumento.Border.Class = "TextBoxBorder"
        Me.txtNroDocumento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNroDocumento.ButtonCustom.Image = CType(resources.GetObject("txtNroDocumento.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtNroDocumento.ButtonCustom.Visible = True
        Me.txtNroDocumento.EsRequerido = False
        Me.txtNroDocumento.Location = New System.Drawing.Point(85, 239)
        Me.txtNroDocumento.MinLength = 0
        Me.txtNroDocumento.Name = "txtNroDocumento"
        Me.txtNroDocumento.Size = New System.Drawing.Size(342, 22)
        Me.txtNroDocumento.SoloNumeros = False
        Me.txtNroDocumento.TabIndex = 90
        Me.txtNroDocumento.TablaCampo = ""
        Me.txtNroDocumento.TablaNombre = ""
        Me.txtNroDocumento.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtNroDocumento.UsaMenuContextual = False
        Me.txtNroDocumento.ValidarCampoClave = False
        'txtNombre
        Me.txtNombre.ArchivoFiltro = Nothing
        Me.txtNombre.Border.Class = "TextBoxBorder"
        Me.txtNombre.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNombre.ButtonCustom.Image = CType(resources.GetObject("txtNombre.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtNombre.ButtonCustom.Visible = True
        Me.txtNombre.EsRequerido = False
        Me.txtNombre.Location = New System.Drawing.Point(84, 19)
        Me.txtNombre.MinLength = 0
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(343, 22)
        Me.txtNombre.SoloNumeros = False
        Me.txtNombre.TabIndex = 5
        Me.txtNombre.TablaCampo = Nothing
        Me.txtNombre.TablaNombre = Nothing
        Me.txtNombre.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtNombre.UsaMenuContextual = False
        Me.txtNombre.ValidarCampoClave = False
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(37, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Nombre:"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 188)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 13)
        Me.Label10.TabIndex = 89
        Me.Label10.Text = "Responsable:"
        'txtDireccion
        Me.txtDireccion.ArchivoFiltro = Nothing
        Me.txtDireccion.Border.Class = "TextBoxBorder"
        Me.txtDireccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDireccion.ButtonCustom.Image = CType(resources.GetObject("txtDireccion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtDireccion.ButtonCustom.Visible = True
        Me.txtDireccion.EsRequerido = False
        Me.txtDireccion.Location = New System.Drawing.Point(84, 47)
        Me.txtDireccion.MinLength = 0
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(343, 22)
        Me.txtDireccion.SoloNumeros = False
        Me.txtDireccion.TabIndex = 7
        Me.txtDireccion.TablaCampo = Nothing
        Me.txtDireccion.TablaNombre = Nothing
        Me.txtDireccion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtDireccion.UsaMenuContextual = False
        Me.txtDireccion.ValidarCampoClave = False
        'boxTiposResponsables
        Me.boxTiposResponsables.EsRequerido = False
        Me.boxTiposResponsables.FormattingEnabled = True
        Me.boxTiposResponsables.Location = New System.Drawing.Point(84, 188)
        Me.boxTiposResponsables.ModoBusqueda = False
        Me.boxTiposResponsables.Name = "boxTiposResponsables"
        Me.boxTiposResponsables.Size = New System.Drawing.Size(343, 21)
        Me.boxTiposResponsables.TabIndex = 88
        Me.boxTiposResponsables.TablaCampo = Nothing
        Me.boxTiposResponsables.TablaNombre = Nothing
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Dirección:"
        'boxProvincias
        Me.boxProvincias.BackColor = System.Drawing.SystemColors.Window
        Me.boxProvincias.BackgroundStyle.Class = "TextBoxBorder"
        Me.boxProvincias.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.boxProvincias.ButtonClear.Image = CType(resources.GetObject("boxProvincias.ButtonClear.Image"), System.Drawing.Image)
        Me.boxProvincias.ButtonClear.Visible = True
        Me.boxProvincias.ButtonDropDown.Visible = True
        Me.boxProvincias.Location = New System.Drawing.Point(84, 159)
        Me.boxProvincias.Name = "boxProvincias"
        Me.boxProvincias.Size = New System.Drawing.Size(343, 23)
        Me.boxProvincias.TabIndex = 85
        'txtCodigoPostal
        Me.txtCodigoPostal.ArchivoFiltro = Nothing
        Me.txtCodigoPostal.Border.Class = "TextBoxBorder"
        Me.txtCodigoPostal.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCodigoPostal.ButtonCustom.Image = CType(resources.GetObject("txtCodigoPostal.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtCodigoPostal.ButtonCustom.Visible = True
        Me.txtCodigoPostal.EsRequerido = False
        Me.txtCodigoPostal.Location = New System.Drawing.Point(84, 75)
        Me.txtCodigoPostal.MinLength = 0
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(343, 22)
        Me.txtCodigoPostal.SoloNumeros = False
        Me.txtCodigoPostal.TabIndex = 9
        Me.txtCodigoPostal.TablaCampo = Nothing
        Me.txtCodigoPostal.TablaNombre = Nothing
        Me.txtCodigoPostal.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtCodigoPostal.UsaMenuContextual = False
        Me.txtCodigoPostal.ValidarCampoClave = False
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(29, 159)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 13)
        Me.Label27.TabIndex = 86
        Me.Label27.Text = "Provincia:"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(54, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "C. P."
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 241)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Nro. Doc.:"
        'txtLocalidad
        Me.txtLocalidad.ArchivoFiltro = Nothing
        Me.txtLocalidad.Border.Class = "TextBoxBorder"
        Me.txtLocalidad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLocalidad.ButtonCustom.Image = CType(resources.GetObject("txtLocalidad.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtLocalidad.ButtonCustom.Visible = True
        Me.txtLocalidad.EsRequerido = False
        Me.txtLocalidad.Location = New System.Drawing.Point(84, 103)
        Me.txtLocalidad.MinLength = 0
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(343, 22)
        Me.txtLocalidad.SoloNumeros = False
        Me.txtLocalidad.TabIndex = 11
        Me.txtLocalidad.TablaCampo = Nothing
        Me.txtLocalidad.TablaNombre = Nothing
        Me.txtLocalidad.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtLocalidad.UsaMenuContextual = False
        Me.txtLocalidad.ValidarCampoClave = False
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(28, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Localidad:"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(41, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Ciudad:"
        'txtCiudad
        Me.txtCiudad.ArchivoFiltro = Nothing
        Me.txtCiudad.Border.Class = "TextBoxBorder"
        Me.txtCiudad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCiudad.ButtonCustom.Image = CType(resources.GetObject("txtCiudad.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtCiudad.ButtonCustom.Visible = True
        Me.txtCiudad.EsRequerido = False
        Me.txtCiudad.Location = New System.Drawing.Point(84, 131)
        Me.txtCiudad.MinLength = 0
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Size = New System.Drawing.Size(343, 22)
        Me.txtCiudad.SoloNumeros = False
        Me.txtCiudad.TabIndex = 13
        Me.txtCiudad.TablaCampo = Nothing
        Me.txtCiudad.TablaNombre = Nothing
        Me.txtCiudad.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtCiudad.UsaMenuContextual = False
        Me.txtCiudad.ValidarCampoClave = False
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.chekActivo)
        Me.GroupBox1.Controls.Add(Me.txtNroComprobante)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.boxPuestos)
        Me.GroupBox1.Controls.Add(Me.txtFecha)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 116)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comprobante:"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(370, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 99
        Me.Label18.Text = "Activo:"
        'chekActivo
        Me.chekActivo.AutoSize = True
        Me.chekActivo.Location = New System.Drawing.Point(412, 15)
        Me.chekActivo.Name = "chekActivo"
        Me.chekActivo.Size = New System.Drawing.Size(15, 14)
        Me.chekActivo.TabIndex = 98
        Me.chekActivo.UseVisualStyleBackColor = True
        'txtNroComprobante
        Me.txtNroComprobante.ArchivoFiltro = Nothing
        Me.txtNroComprobante.Border.Class = "TextBoxBorder"
        Me.txtNroComprobante.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNroComprobante.ButtonCustom.Image = CType(resources.GetObject("txtNroComprobante.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtNroComprobante.ButtonCustom.Visible = True
        Me.txtNroComprobante.EsRequerido = False
        Me.txtNroComprobante.Location = New System.Drawing.Point(84, 35)
        Me.txtNroComprobante.MinLength = 0
        Me.txtNroComprobante.Name = "txtNroComprobante"
        Me.txtNroComprobante.Size = New System.Drawing.Size(343, 22)
        Me.txtNroComprobante.SoloNumeros = False
        Me.txtNroComprobante.TabIndex = 0
        Me.txtNroComprobante.TablaCampo = Nothing
        Me.txtNroComprobante.TablaNombre = Nothing
        Me.txtNroComprobante.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtNroComprobante.UsaMenuContextual = False
        Me.txtNroComprobante.ValidarCampoClave = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(41, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Puesto:"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(54, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Nro.:"
        'boxPuestos
        Me.boxPuestos.EsRequerido = False
        Me.boxPuestos.FormattingEnabled = True
        Me.boxPuestos.Location = New System.Drawing.Point(84, 61)
        Me.boxPuestos.ModoBusqueda = False
        Me.boxPuestos.Name = "boxPuestos"
        Me.boxPuestos.Size = New System.Drawing.Size(343, 21)
        Me.boxPuestos.TabIndex = 87
        Me.boxPuestos.TablaCampo = Nothing
        Me.boxPuestos.TablaNombre = Nothing
        'txtFecha
        Me.txtFecha.ArchivoFiltro = Nothing
        Me.txtFecha.Border.Class = "TextBoxBorder"
        Me.txtFecha.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFecha.ButtonCustom.Image = CType(resources.GetObject("txtFecha.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtFecha.ButtonCustom.Visible = True
        Me.txtFecha.EsRequerido = False
        Me.txtFecha.Location = New System.Drawing.Point(84, 87)
        Me.txtFecha.MinLength = 0
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(343, 22)
        Me.txtFecha.SoloNumeros = False
        Me.txtFecha.TabIndex = 3
        Me.txtFecha.TablaCampo = Nothing
        Me.txtFecha.TablaNombre = Nothing
        Me.txtFecha.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtFecha.UsaMenuContextual = False
        Me.txtFecha.ValidarCampoClave = False
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(44, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Fecha:"
        'tbConceptos
        Me.tbConceptos.Controls.Add(Me.dgcomprobantesdetalles)
        Me.tbConceptos.Controls.Add(Me.bnConceptos)
        Me.tbConceptos.Location = New System.Drawing.Point(4, 22)
        Me.tbConceptos.Name = "tbConceptos"
        Me.tbConceptos.Size = New System.Drawing.Size(639, 350)
        Me.tbConceptos.TabIndex = 1
        Me.tbConceptos.Text = "Conceptos"
        Me.tbConceptos.UseVisualStyleBackColor = True
        'dgcomprobantesdetalles
        Me.dgcomprobantesdetalles.AllowUserToAddRows = False
        Me.dgcomprobantesdetalles.AllowUserToDeleteRows = False
        Me.dgcomprobantesdetalles.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgcomprobantesdetalles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgcomprobantesdetalles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgcomprobantesdetalles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenadjuntos})
        Me.dgcomprobantesdetalles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgcomprobantesdetalles.Location = New System.Drawing.Point(0, 25)
        Me.dgcomprobantesdetalles.MultiSelect = False
        Me.dgcomprobantesdetalles.Name = "dgcomprobantesdetalles"
        Me.dgcomprobantesdetalles.ReadOnly = True
        Me.dgcomprobantesdetalles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgcomprobantesdetalles.Size = New System.Drawing.Size(639, 325)
        Me.dgcomprobantesdetalles.TabIndex = 30
        'imagenadjuntos
        Me.imagenadjuntos.HeaderText = ""
        Me.imagenadjuntos.Image = CType(resources.GetObject("imagenadjuntos.Image"), System.Drawing.Image)
        Me.imagenadjuntos.Name = "imagenadjuntos"
        Me.imagenadjuntos.ReadOnly = True
        Me.imagenadjuntos.Width = 50
        'bnConceptos
        Me.bnConceptos.AddNewItem = Nothing
        Me.bnConceptos.CountItem = Nothing
        Me.bnConceptos.DeleteItem = Nothing
        Me.bnConceptos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.anular})
        Me.bnConceptos.Location = New System.Drawing.Point(0, 0)
        Me.bnConceptos.MoveFirstItem = Nothing
        Me.bnConceptos.MoveLastItem = Nothing
        Me.bnConceptos.MoveNextItem = Nothing
        Me.bnConceptos.MovePreviousItem = Nothing
        Me.bnConceptos.Name = "bnConceptos"
        Me.bnConceptos.PositionItem = Nothing
        Me.bnConceptos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnConceptos.Size = New System.Drawing.Size(639, 25)
        Me.bnConceptos.TabIndex = 29
        Me.bnConceptos.Text = "BindingNavigator1"
        'anular
        Me.anular.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.anular.Image = CType(resources.GetObject("anular.Image"), System.Drawing.Image)
        Me.anular.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.anular.Name = "anular"
        Me.anular.Size = New System.Drawing.Size(23, 22)
        Me.anular.Text = "Anular"
        'tbComprobantes
        Me.tbComprobantes.Controls.Add(Me.dgComprobantes)
        Me.tbComprobantes.Location = New System.Drawing.Point(4, 22)
        Me.tbComprobantes.Name = "tbComprobantes"
        Me.tbComprobantes.Size = New System.Drawing.Size(639, 350)
        Me.tbComprobantes.TabIndex = 5
        Me.tbComprobantes.Text = "Comprobantes"
        Me.tbComprobantes.UseVisualStyleBackColor = True
        'dgComprobantes
        Me.dgComprobantes.AllowUserToAddRows = False
        Me.dgComprobantes.AllowUserToDeleteRows = False
        Me.dgComprobantes.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgComprobantes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgComprobantes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgComprobantes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn4})
        Me.dgComprobantes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgComprobantes.Location = New System.Drawing.Point(0, 0)
        Me.dgComprobantes.MultiSelect = False
        Me.dgComprobantes.Name = "dgComprobantes"
        Me.dgComprobantes.ReadOnly = True
        Me.dgComprobantes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComprobantes.Size = New System.Drawing.Size(639, 350)
        Me.dgComprobantes.TabIndex = 32
        'DataGridViewImageColumn4
        Me.DataGridViewImageColumn4.HeaderText = ""
        Me.DataGridViewImageColumn4.Image = CType(resources.GetObject("DataGridViewImageColumn4.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.ReadOnly = True
        Me.DataGridViewImageColumn4.Width = 50
        'tbAfip
        Me.tbAfip.Controls.Add(Me.tabAfip)
        Me.tbAfip.Location = New System.Drawing.Point(4, 22)
        Me.tbAfip.Name = "tbAfip"
        Me.tbAfip.Size = New System.Drawing.Size(639, 350)
        Me.tbAfip.TabIndex = 4
        Me.tbAfip.Text = "Afip"
        Me.tbAfip.UseVisualStyleBackColor = True
        'tabAfip
        Me.tabAfip.Controls.Add(Me.tbAfip_1)
        Me.tabAfip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAfip.Location = New System.Drawing.Point(0, 0)
        Me.tabAfip.Name = "tabAfip"
        Me.tabAfip.SelectedIndex = 0
        Me.tabAfip.Size = New System.Drawing.Size(639, 350)
        Me.tabAfip.TabIndex = 19
        'tbAfip_1
        Me.tbAfip_1.Controls.Add(Me.bnAfip)
        Me.tbAfip_1.Controls.Add(Me.txtCae)
        Me.tbAfip_1.Controls.Add(Me.Label19)
        Me.tbAfip_1.Controls.Add(Me.txtCodigoBarras)
        Me.tbAfip_1.Controls.Add(Me.Label17)
        Me.tbAfip_1.Controls.Add(Me.Label16)
        Me.tbAfip_1.Controls.Add(Me.txtFechaVencimiento)
        Me.tbAfip_1.Location = New System.Drawing.Point(4, 22)
        Me.tbAfip_1.Name = "tbAfip_1"
        Me.tbAfip_1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAfip_1.Size = New System.Drawing.Size(631, 324)
        Me.tbAfip_1.TabIndex = 0
        Me.tbAfip_1.Text = "Afip CAE"
        Me.tbAfip_1.UseVisualStyleBackColor = True
        'bnAfip
        Me.bnAfip.AddNewItem = Nothing
        Me.bnAfip.CountItem = Nothing
        Me.bnAfip.DeleteItem = Nothing
        Me.bnAfip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerificarAfip})
        Me.bnAfip.Location = New System.Drawing.Point(3, 3)
        Me.bnAfip.MoveFirstItem = Nothing
        Me.bnAfip.MoveLastItem = Nothing
        Me.bnAfip.MoveNextItem = Nothing
        Me.bnAfip.MovePreviousItem = Nothing
        Me.bnAfip.Name = "bnAfip"
        Me.bnAfip.PositionItem = Nothing
        Me.bnAfip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnAfip.Size = New System.Drawing.Size(719, 25)
        Me.bnAfip.TabIndex = 30
        Me.bnAfip.Text = "BindingNavigator1"
        Me.bnAfip.Visible = False
        'VerificarAfip
        Me.VerificarAfip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VerificarAfip.Image = CType(resources.GetObject("VerificarAfip.Image"), System.Drawing.Image)
        Me.VerificarAfip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VerificarAfip.Name = "VerificarAfip"
        Me.VerificarAfip.Size = New System.Drawing.Size(23, 22)
        Me.VerificarAfip.Text = "Consultar comprobante en Afip"
        'txtCae
        Me.txtCae.ArchivoFiltro = Nothing
        Me.txtCae.BackColor = System.Drawing.Color.White
        Me.txtCae.Border.Class = "TextBoxBorder"
        Me.txtCae.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCae.ButtonCustom.Image = CType(resources.GetObject("txtCae.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtCae.ButtonCustom.Visible = True
        Me.txtCae.EsRequerido = False
        Me.txtCae.Location = New System.Drawing.Point(78, 50)
        Me.txtCae.MinLength = 0
        Me.txtCae.Name = "txtCae"
        Me.txtCae.Size = New System.Drawing.Size(476, 22)
        Me.txtCae.SoloNumeros = False
        Me.txtCae.TabIndex = 11
        Me.txtCae.TablaCampo = Nothing
        Me.txtCae.TablaNombre = Nothing
        Me.txtCae.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtCae.UsaMenuContextual = False
        Me.txtCae.ValidarCampoClave = False
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(35, 108)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 13)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Código:"
        'txtCodigoBarras
        Me.txtCodigoBarras.ArchivoFiltro = Nothing
        Me.txtCodigoBarras.Border.Class = "TextBoxBorder"
        Me.txtCodigoBarras.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCodigoBarras.ButtonCustom.Image = CType(resources.GetObject("txtCodigoBarras.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtCodigoBarras.ButtonCustom.Visible = True
        Me.txtCodigoBarras.EsRequerido = False
        Me.txtCodigoBarras.Location = New System.Drawing.Point(78, 106)
        Me.txtCodigoBarras.MinLength = 0
        Me.txtCodigoBarras.Name = "txtCodigoBarras"
        Me.txtCodigoBarras.Size = New System.Drawing.Size(476, 22)
        Me.txtCodigoBarras.SoloNumeros = False
        Me.txtCodigoBarras.TabIndex = 15
        Me.txtCodigoBarras.TablaCampo = Nothing
        Me.txtCodigoBarras.TablaNombre = Nothing
        Me.txtCodigoBarras.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtCodigoBarras.UsaMenuContextual = False
        Me.txtCodigoBarras.ValidarCampoClave = False
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 13)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Vencimiento:"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(48, 52)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "CAE:"
        'txtFechaVencimiento
        Me.txtFechaVencimiento.ArchivoFiltro = Nothing
        Me.txtFechaVencimiento.Border.Class = "TextBoxBorder"
        Me.txtFechaVencimiento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFechaVencimiento.ButtonCustom.Image = CType(resources.GetObject("txtFechaVencimiento.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtFechaVencimiento.ButtonCustom.Visible = True
        Me.txtFechaVencimiento.EsRequerido = False
        Me.txtFechaVencimiento.Location = New System.Drawing.Point(78, 78)
        Me.txtFechaVencimiento.MinLength = 0
        Me.txtFechaVencimiento.Name = "txtFechaVencimiento"
        Me.txtFechaVencimiento.Size = New System.Drawing.Size(476, 22)
        Me.txtFechaVencimiento.SoloNumeros = False
        Me.txtFechaVencimiento.TabIndex = 13
        Me.txtFechaVencimiento.TablaCampo = Nothing
        Me.txtFechaVencimiento.TablaNombre = Nothing
        Me.txtFechaVencimiento.TipoBuscador = NetComponentes.NetTextBox.Identificador.Busqueda
        Me.txtFechaVencimiento.UsaMenuContextual = False
        Me.txtFechaVencimiento.ValidarCampoClave = False
        'tbAlicuotas
        Me.tbAlicuotas.Controls.Add(Me.dgComprobantesAlicuotas)
        Me.tbAlicuotas.Location = New System.Drawing.Point(4, 22)
        Me.tbAlicuotas.Name = "tbAlicuotas"
        Me.tbAlicuotas.Size = New System.Drawing.Size(639, 350)
        Me.tbAlicuotas.TabIndex = 2
        Me.tbAlicuotas.Text = "Alicuotas"
        Me.tbAlicuotas.UseVisualStyleBackColor = True
        'dgComprobantesAlicuotas
        Me.dgComprobantesAlicuotas.AllowUserToAddRows = False
        Me.dgComprobantesAlicuotas.AllowUserToDeleteRows = False
        Me.dgComprobantesAlicuotas.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgComprobantesAlicuotas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgComprobantesAlicuotas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgComprobantesAlicuotas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn2})
        Me.dgComprobantesAlicuotas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgComprobantesAlicuotas.Location = New System.Drawing.Point(0, 0)
        Me.dgComprobantesAlicuotas.MultiSelect = False
        Me.dgComprobantesAlicuotas.Name = "dgComprobantesAlicuotas"
        Me.dgComprobantesAlicuotas.ReadOnly = True
        Me.dgComprobantesAlicuotas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComprobantesAlicuotas.Size = New System.Drawing.Size(639, 350)
        Me.dgComprobantesAlicuotas.TabIndex = 31
        'DataGridViewImageColumn2
        Me.DataGridViewImageColumn2.HeaderText = ""
        Me.DataGridViewImageColumn2.Image = CType(resources.GetObject("DataGridViewImageColumn2.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Width = 50
        'tbFormasPagos
        Me.tbFormasPagos.Controls.Add(Me.dgComprobantesFormasPagos)
        Me.tbFormasPagos.Location = New System.Drawing.Point(4, 22)
        Me.tbFormasPagos.Name = "tbFormasPagos"
        Me.tbFormasPagos.Size = New System.Drawing.Size(733, 386)
        Me.tbFormasPagos.TabIndex = 3
        Me.tbFormasPagos.Text = "Formas de pago"
        Me.tbFormasPagos.UseVisualStyleBackColor = True
        'dgComprobantesFormasPagos
        Me.dgComprobantesFormasPagos.AllowUserToAddRows = False
        Me.dgComprobantesFormasPagos.AllowUserToDeleteRows = False
        Me.dgComprobantesFormasPagos.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgComprobantesFormasPagos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgComprobantesFormasPagos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgComprobantesFormasPagos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenformaspagos})
        Me.dgComprobantesFormasPagos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgComprobantesFormasPagos.Location = New System.Drawing.Point(0, 0)
        Me.dgComprobantesFormasPagos.MultiSelect = False
        Me.dgComprobantesFormasPagos.Name = "dgComprobantesFormasPagos"
        Me.dgComprobantesFormasPagos.ReadOnly = True
        Me.dgComprobantesFormasPagos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComprobantesFormasPagos.Size = New System.Drawing.Size(733, 386)
        Me.dgComprobantesFormasPagos.TabIndex = 31
        'imagenformaspagos
        Me.imagenformaspagos.HeaderText = ""
        Me.imagenformaspagos.Image = CType(resources.GetObject("imagenformaspagos.Image"), System.Drawing.Image)
        Me.imagenformaspagos.Name = "imagenformaspagos"
        Me.imagenformaspagos.ReadOnly = True
        Me.imagenformaspagos.Width = 50
        'dsFormComprobantesEmitidos
        Me.dsFormComprobantesEmitidos.DataSetName = "dsComprobantesEmitidos"
        Me.dsFormComprobantesEmitidos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'btnReporteComprobantesEmitidos
        Me.btnReporteComprobantesEmitidos.Name = "btnReporteComprobantesEmitidos"
        Me.btnReporteComprobantesEmitidos.Text = "Comprobantes emitidos"
        'frmComprobantesEmitidos
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 569)
        Me.Name = "frmComprobantesEmitidos"
        Me.Text = "frmComprobantesEmitidos"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabComprobantes.ResumeLayout(False)
        Me.tbGeneral.ResumeLayout(False)
        Me.tbGeneral.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.bnGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnGeneral.ResumeLayout(False)
        Me.bnGeneral.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbConceptos.ResumeLayout(False)
        Me.tbConceptos.PerformLayout()
        CType(Me.dgcomprobantesdetalles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnConceptos.ResumeLayout(False)
        Me.bnConceptos.PerformLayout()
        Me.tbComprobantes.ResumeLayout(False)
        CType(Me.dgComprobantes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbAfip.ResumeLayout(False)
        Me.tabAfip.ResumeLayout(False)
        Me.tbAfip_1.ResumeLayout(False)
        Me.tbAfip_1.PerformLayout()
        CType(Me.bnAfip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnAfip.ResumeLayout(False)
        Me.bnAfip.PerformLayout()
        Me.tbAlicuotas.ResumeLayout(False)
        CType(Me.dgComprobantesAlicuotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbFormasPagos.ResumeLayout(False)
        CType(Me.dgComprobantesFormasPagos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormComprobantesEmitidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
