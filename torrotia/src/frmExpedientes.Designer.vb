Partial Class frmExpedientes
    Inherits torrotia.frmABM

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpedientes))
        Me.tabExpediente = New System.Windows.Forms.TabControl()
        Me.tbDatos = New System.Windows.Forms.TabPage()
        Me.bnDatos = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tsbResumen = New System.Windows.Forms.ToolStripButton()
        Me.tsbFormularioVisita = New System.Windows.Forms.ToolStripButton()
        Me.tsbFormularioDatos = New System.Windows.Forms.ToolStripButton()
        Me.tsbCaratula = New System.Windows.Forms.ToolStripButton()
        Me.boxTiposExpedientes = New NetComponentes.NetComboBox(Me.components)
        Me.boxAsignacion = New NetComponentes.NetComboBox(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.bnOficinasJudiciales = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbagregaroficina = New System.Windows.Forms.ToolStripButton()
        Me.tbeditaroficina = New System.Windows.Forms.ToolStripButton()
        Me.tbeliminaroficina = New System.Windows.Forms.ToolStripButton()
        Me.dgRadicaciones = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenradicaciones = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.boxTiposProcesos = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtObservaciones = New NetComponentes.NetTextBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.timeFechaFin = New NetComponentes.NetDateTimePicker(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.timeFechaInicio = New NetComponentes.NetDateTimePicker(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.boxEstadosExpedientes = New NetComponentes.NetComboBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAutos = New NetComponentes.NetTextBox(Me.components)
        Me.tbActuaciones = New System.Windows.Forms.TabPage()
        Me.tabHistorial = New System.Windows.Forms.TabControl()
        Me.tbGeneral = New System.Windows.Forms.TabPage()
        Me.dgActuaciones = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenactuaciones = New System.Windows.Forms.DataGridViewImageColumn()
        Me.imagenactuacionesadjunto = New System.Windows.Forms.DataGridViewImageColumn()
        Me.imagenactuacionesvencimiento = New System.Windows.Forms.DataGridViewImageColumn()
        Me.imagenseleccionado = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnActuaciones = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbagregaractuacion = New System.Windows.Forms.ToolStripButton()
        Me.tbeditaractuacion = New System.Windows.Forms.ToolStripButton()
        Me.tbeliminaractuacion = New System.Windows.Forms.ToolStripButton()
        Me.tbarchivo = New System.Windows.Forms.ToolStripButton()
        Me.tbenviarmail = New System.Windows.Forms.ToolStripButton()
        Me.tbPartes = New System.Windows.Forms.TabPage()
        Me.tabPartes = New System.Windows.Forms.TabControl()
        Me.tbGeneralPartes = New System.Windows.Forms.TabPage()
        Me.dgPartes = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenpartes = New System.Windows.Forms.DataGridViewImageColumn()
        Me.escliente = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnPartes = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregarparte = New System.Windows.Forms.ToolStripButton()
        Me.editarparte = New System.Windows.Forms.ToolStripButton()
        Me.eliminarparte = New System.Windows.Forms.ToolStripButton()
        Me.tbDomiciliosPartes = New System.Windows.Forms.TabPage()
        Me.dgDomicilios = New NetComponentes.NetDataGridView(Me.components)
        Me.imagendomicilios = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnDomicilios = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregar = New System.Windows.Forms.ToolStripButton()
        Me.editar = New System.Windows.Forms.ToolStripButton()
        Me.eliminar = New System.Windows.Forms.ToolStripButton()
        Me.ubicacion = New System.Windows.Forms.ToolStripButton()
        Me.tbPruebas = New System.Windows.Forms.TabPage()
        Me.devPruebas = New DevComponents.AdvTree.AdvTree()
        Me.ElementStyle6 = New DevComponents.DotNetBar.ElementStyle()
        Me.Node2 = New DevComponents.AdvTree.Node()
        Me.NodeConnector2 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyle7 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle8 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle9 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle10 = New DevComponents.DotNetBar.ElementStyle()
        Me.bnPruebas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbagregarprueba = New System.Windows.Forms.ToolStripButton()
        Me.tbeditarprueba = New System.Windows.Forms.ToolStripButton()
        Me.tbeliminarprueba = New System.Windows.Forms.ToolStripButton()
        Me.tbFacturacion = New System.Windows.Forms.TabPage()
        Me.tabFacturacion = New System.Windows.Forms.TabControl()
        Me.tbDetalle = New System.Windows.Forms.TabPage()
        Me.tabFacturacionDetalle = New System.Windows.Forms.TabControl()
        Me.tbConceptos = New System.Windows.Forms.TabPage()
        Me.dgConceptos = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenconcepto = New System.Windows.Forms.DataGridViewImageColumn()
        Me.lblTotal = New NetComponentes.NetLabel(Me.components)
        Me.bnFacturacion = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbagregarconcepto = New System.Windows.Forms.ToolStripButton()
        Me.tbeditarconcepto = New System.Windows.Forms.ToolStripButton()
        Me.tbeliminarconcepto = New System.Windows.Forms.ToolStripButton()
        Me.tbTotales = New System.Windows.Forms.TabPage()
        Me.dgConceptosTotales = New NetComponentes.NetDataGridView(Me.components)
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.tbTareas = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnBuscarTarea = New NetComponentes.NetButton(Me.components)
        Me.txtBuscarTarea = New NetComponentes.NetTextBox(Me.components)
        Me.rb_Porcentaje = New System.Windows.Forms.RadioButton()
        Me.rb_Asunto = New System.Windows.Forms.RadioButton()
        Me.dgTareas = New NetComponentes.NetDataGridView(Me.components)
        Me.PRIORIDAD_DESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.imagentareas = New System.Windows.Forms.DataGridViewImageColumn()
        Me.imagentareas_2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.imagentareas_3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnTareas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbAgregarTarea = New System.Windows.Forms.ToolStripButton()
        Me.tbEditarTarea = New System.Windows.Forms.ToolStripButton()
        Me.tbEliminarTarea = New System.Windows.Forms.ToolStripButton()
        Me.tbImprimir = New System.Windows.Forms.ToolStripButton()
        Me.tbAdjuntos = New System.Windows.Forms.TabPage()
        Me.tabAdjuntos = New System.Windows.Forms.TabControl()
        Me.tbAdjuntos_2 = New System.Windows.Forms.TabPage()
        Me.dgAdjuntosBlob = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenadjuntosblob = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnAdjuntosBlob = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbAgregarAdjuntosBlob = New System.Windows.Forms.ToolStripButton()
        Me.tbEditarAdjuntosBlob = New System.Windows.Forms.ToolStripButton()
        Me.tbEliminarAdjuntosBlob = New System.Windows.Forms.ToolStripButton()
        Me.tbVerAdjuntoBlob = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblAdvertencia = New System.Windows.Forms.Label()
        Me.tbAdjuntos_1 = New System.Windows.Forms.TabPage()
        Me.dgAdjuntos = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenadjuntos = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnAdjuntos = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbagregaradjuntos = New System.Windows.Forms.ToolStripButton()
        Me.tbeditaradjuntos = New System.Windows.Forms.ToolStripButton()
        Me.tbeliminaradjunto = New System.Windows.Forms.ToolStripButton()
        Me.tbverarchivoadjunto = New System.Windows.Forms.ToolStripButton()
        Me.tbunirpdf = New System.Windows.Forms.ToolStripButton()
        Me.tbUbicacion = New System.Windows.Forms.TabPage()
        Me.txtObsUbicacion = New NetComponentes.NetTextBox(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtCarpeta = New NetComponentes.NetTextBox(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFichero = New NetComponentes.NetTextBox(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtNumero = New NetComponentes.NetTextBox(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSeccion = New NetComponentes.NetTextBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbAccesos = New System.Windows.Forms.TabPage()
        Me.dgAccesos = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenaccesos = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnAccesos = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregaraccesos = New System.Windows.Forms.ToolStripButton()
        Me.editaraccesos = New System.Windows.Forms.ToolStripButton()
        Me.eliminaraccesos = New System.Windows.Forms.ToolStripButton()
        Me.tbEtiquetas = New System.Windows.Forms.TabPage()
        Me.dgEtiquetas = New NetComponentes.NetDataGridView(Me.components)
        Me.imagenetiquetas = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bnEtiquetas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbAgregarEtiqueta = New System.Windows.Forms.ToolStripButton()
        Me.tbEditarEtiqueta = New System.Windows.Forms.ToolStripButton()
        Me.tbEliminarEtiqueta = New System.Windows.Forms.ToolStripButton()
        Me.NetArchivos = New NetComponentes.NetManejodeArchivos(Me.components)
        Me.btnEtiquetas = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAvery5x2 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAvery4x2 = New DevComponents.DotNetBar.ButtonItem()
        Me.dsFormExpedientes = New torrotia.dsExpedientes()
        Me.btnSaldos = New DevComponents.DotNetBar.ButtonItem()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.btnMisExpedientes = New NetComponentes.NetButton(Me.components)
        Me.boxBusquedas = New NetComponentes.NetComboBox(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabExpediente.SuspendLayout()
        Me.tbDatos.SuspendLayout()
        CType(Me.bnDatos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnDatos.SuspendLayout()
        CType(Me.bnOficinasJudiciales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnOficinasJudiciales.SuspendLayout()
        CType(Me.dgRadicaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timeFechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timeFechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbActuaciones.SuspendLayout()
        Me.tabHistorial.SuspendLayout()
        Me.tbGeneral.SuspendLayout()
        CType(Me.dgActuaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnActuaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnActuaciones.SuspendLayout()
        Me.tbPartes.SuspendLayout()
        Me.tabPartes.SuspendLayout()
        Me.tbGeneralPartes.SuspendLayout()
        CType(Me.dgPartes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnPartes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnPartes.SuspendLayout()
        Me.tbDomiciliosPartes.SuspendLayout()
        CType(Me.dgDomicilios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnDomicilios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnDomicilios.SuspendLayout()
        Me.tbPruebas.SuspendLayout()
        CType(Me.devPruebas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnPruebas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnPruebas.SuspendLayout()
        Me.tbFacturacion.SuspendLayout()
        Me.tabFacturacion.SuspendLayout()
        Me.tbDetalle.SuspendLayout()
        Me.tabFacturacionDetalle.SuspendLayout()
        Me.tbConceptos.SuspendLayout()
        CType(Me.dgConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnFacturacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnFacturacion.SuspendLayout()
        Me.tbTotales.SuspendLayout()
        CType(Me.dgConceptosTotales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbTareas.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgTareas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnTareas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnTareas.SuspendLayout()
        Me.tbAdjuntos.SuspendLayout()
        Me.tabAdjuntos.SuspendLayout()
        Me.tbAdjuntos_2.SuspendLayout()
        CType(Me.dgAdjuntosBlob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnAdjuntosBlob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnAdjuntosBlob.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbAdjuntos_1.SuspendLayout()
        CType(Me.dgAdjuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnAdjuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnAdjuntos.SuspendLayout()
        Me.tbUbicacion.SuspendLayout()
        Me.tbAccesos.SuspendLayout()
        CType(Me.dgAccesos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnAccesos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnAccesos.SuspendLayout()
        Me.tbEtiquetas.SuspendLayout()
        CType(Me.dgEtiquetas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnEtiquetas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnEtiquetas.SuspendLayout()
        CType(Me.dsFormExpedientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Bar1
        Me.Bar1.Size = New System.Drawing.Size(803, 50)
        'tbBuscar
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        Me.tbBuscar.Controls.Add(Me.Label15)
        Me.tbBuscar.Controls.Add(Me.boxBusquedas)
        Me.tbBuscar.Controls.Add(Me.btnMisExpedientes)
        Me.tbBuscar.Size = New System.Drawing.Size(789, 21)
        'btnAgregar
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAgregar.Text = "&Agregar"
        'btnEditar
        Me.btnEditar.Image = CType(resources.GetObject("btnEditar.Image"), System.Drawing.Image)
        Me.btnEditar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEditar.TabIndex = 21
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
        Me.ImageList.Images.SetKeyName(15, "folder-vertical-rename-icon.png")
        Me.ImageList.Images.SetKeyName(16, "folder-vertical-zipper-icon.png")
        Me.ImageList.Images.SetKeyName(17, "folder-vertical-document-icon.png")
        Me.ImageList.Images.SetKeyName(18, "folder-vertical-open-icon.png")
        Me.ImageList.Images.SetKeyName(19, "bullet-white-icon.png")
        Me.ImageList.Images.SetKeyName(20, "medal-gold-3-icon.png")
        Me.ImageList.Images.SetKeyName(21, "attach-icon.png")
        Me.ImageList.Images.SetKeyName(22, "clock-icon.png")
        Me.ImageList.Images.SetKeyName(23, "clock-delete-icon.png")
        Me.ImageList.Images.SetKeyName(24, "cross-icon.png")
        Me.ImageList.Images.SetKeyName(25, "tick-icon.png")
        Me.ImageList.Images.SetKeyName(26, "credit-icon.png")
        Me.ImageList.Images.SetKeyName(27, "clock-edit-icon.png")
        Me.ImageList.Images.SetKeyName(28, "bullet-edit-icon.png")
        Me.ImageList.Images.SetKeyName(29, "flag-green-icon_2.png")
        Me.ImageList.Images.SetKeyName(30, "flag-icon.png")
        Me.ImageList.Images.SetKeyName(31, "flag-yellow-icon_2.png")
        'btnRefrescar
        Me.btnRefrescar.Image = CType(resources.GetObject("btnRefrescar.Image"), System.Drawing.Image)
        Me.btnRefrescar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRefrescar.TabIndex = 25
        Me.btnRefrescar.Text = "&Refrescar"
        'btnEliminar
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEliminar.TabIndex = 24
        Me.btnEliminar.Text = "&Eliminar"
        'btnCancelar
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCancelar.TabIndex = 23
        Me.btnCancelar.Text = "&Cancelar"
        'btnGuardar
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnGuardar.TabIndex = 22
        Me.btnGuardar.Text = "&Guardar"
        'tbResultado
        Me.tbResultado.Size = New System.Drawing.Size(789, 338)
        'tbEdicion
        Me.tbEdicion.Controls.Add(Me.tabExpediente)
        Me.tbEdicion.Size = New System.Drawing.Size(647, 376)
        'ImagenListABM
        Me.ImagenListABM.ImageStream = CType(resources.GetObject("ImagenListABM.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagenListABM.Images.SetKeyName(0, "red-icon.png")
        Me.ImagenListABM.Images.SetKeyName(1, "green-icon.png")
        Me.ImagenListABM.Images.SetKeyName(2, "orange-icon.png")
        Me.ImagenListABM.Images.SetKeyName(3, "yellow-icon.png")
        'btnSalir
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSalir.TabIndex = 28
        Me.btnSalir.Text = "&Salir"
        'btnSoporte
        Me.btnSoporte.Image = CType(resources.GetObject("btnSoporte.Image"), System.Drawing.Image)
        Me.btnSoporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSoporte.TabIndex = 27
        Me.btnSoporte.Text = "&Soporte"
        'btnAyuda
        Me.btnAyuda.Image = CType(resources.GetObject("btnAyuda.Image"), System.Drawing.Image)
        Me.btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAyuda.TabIndex = 26
        Me.btnAyuda.Text = "&Ayuda"
        'btnReporte
        Me.btnReporte.Image = CType(resources.GetObject("btnReporte.Image"), System.Drawing.Image)
        Me.btnReporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnReporte.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnSaldos, Me.btnEtiquetas})
        Me.btnReporte.Text = "&Reporte"
        'tabExpediente
        Me.tabExpediente.Controls.Add(Me.tbDatos)
        Me.tabExpediente.Controls.Add(Me.tbActuaciones)
        Me.tabExpediente.Controls.Add(Me.tbPartes)
        Me.tabExpediente.Controls.Add(Me.tbPruebas)
        Me.tabExpediente.Controls.Add(Me.tbFacturacion)
        Me.tabExpediente.Controls.Add(Me.tbTareas)
        Me.tabExpediente.Controls.Add(Me.tbAdjuntos)
        Me.tabExpediente.Controls.Add(Me.tbUbicacion)
        Me.tabExpediente.Controls.Add(Me.tbAccesos)
        Me.tabExpediente.Controls.Add(Me.tbEtiquetas)
        Me.tabExpediente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabExpediente.Location = New System.Drawing.Point(0, 0)
        Me.tabExpediente.Name = "tabExpediente"
        Me.tabExpediente.SelectedIndex = 0
        Me.tabExpediente.Size = New System.Drawing.Size(647, 376)
        Me.tabExpediente.TabIndex = 1
        'tbDatos
        Me.tbDatos.Controls.Add(Me.bnDatos)
        Me.tbDatos.Controls.Add(Me.boxTiposExpedientes)
        Me.tbDatos.Controls.Add(Me.boxAsignacion)
        Me.tbDatos.Controls.Add(Me.Label14)
        Me.tbDatos.Controls.Add(Me.bnOficinasJudiciales)
        Me.tbDatos.Controls.Add(Me.dgRadicaciones)
        Me.tbDatos.Controls.Add(Me.Label4)
        Me.tbDatos.Controls.Add(Me.boxTiposProcesos)
        Me.tbDatos.Controls.Add(Me.Label7)
        Me.tbDatos.Controls.Add(Me.txtObservaciones)
        Me.tbDatos.Controls.Add(Me.Label5)
        Me.tbDatos.Controls.Add(Me.timeFechaFin)
        Me.tbDatos.Controls.Add(Me.Label9)
        Me.tbDatos.Controls.Add(Me.timeFechaInicio)
        Me.tbDatos.Controls.Add(Me.Label3)
        Me.tbDatos.Controls.Add(Me.Label2)
        Me.tbDatos.Controls.Add(Me.Label10)
        Me.tbDatos.Controls.Add(Me.boxEstadosExpedientes)
        Me.tbDatos.Controls.Add(Me.Label1)
        Me.tbDatos.Controls.Add(Me.txtAutos)
        Me.tbDatos.Location = New System.Drawing.Point(4, 22)
        Me.tbDatos.Name = "tbDatos"
        Me.tbDatos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbDatos.Size = New System.Drawing.Size(639, 350)
        Me.tbDatos.TabIndex = 0
        Me.tbDatos.Text = "Datos"
        Me.tbDatos.UseVisualStyleBackColor = True
        'bnDatos
        Me.bnDatos.AddNewItem = Nothing
        Me.bnDatos.CountItem = Nothing
        Me.bnDatos.DeleteItem = Nothing
        Me.bnDatos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbResumen, Me.tsbFormularioVisita, Me.tsbFormularioDatos, Me.tsbCaratula})
        Me.bnDatos.Location = New System.Drawing.Point(3, 3)
        Me.bnDatos.MoveFirstItem = Nothing
        Me.bnDatos.MoveLastItem = Nothing
        Me.bnDatos.MoveNextItem = Nothing
        Me.bnDatos.MovePreviousItem = Nothing
        Me.bnDatos.Name = "bnDatos"
        Me.bnDatos.PositionItem = Nothing
        Me.bnDatos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnDatos.Size = New System.Drawing.Size(633, 25)
        Me.bnDatos.TabIndex = 75
        Me.bnDatos.Text = "Historial"
        'tsbResumen
        Me.tsbResumen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbResumen.Image = CType(resources.GetObject("tsbResumen.Image"), System.Drawing.Image)
        Me.tsbResumen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbResumen.Name = "tsbResumen"
        Me.tsbResumen.Size = New System.Drawing.Size(23, 22)
        Me.tsbResumen.Text = "Resumen"
        Me.tsbResumen.ToolTipText = "Resumen"
        'tsbFormularioVisita
        Me.tsbFormularioVisita.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbFormularioVisita.Image = CType(resources.GetObject("tsbFormularioVisita.Image"), System.Drawing.Image)
        Me.tsbFormularioVisita.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFormularioVisita.Name = "tsbFormularioVisita"
        Me.tsbFormularioVisita.Size = New System.Drawing.Size(23, 22)
        Me.tsbFormularioVisita.Text = "Formulario de visita"
        'tsbFormularioDatos
        Me.tsbFormularioDatos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbFormularioDatos.Image = CType(resources.GetObject("tsbFormularioDatos.Image"), System.Drawing.Image)
        Me.tsbFormularioDatos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFormularioDatos.Name = "tsbFormularioDatos"
        Me.tsbFormularioDatos.Size = New System.Drawing.Size(23, 22)
        Me.tsbFormularioDatos.Text = "Formulario datos personales"
        'tsbCaratula
        Me.tsbCaratula.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCaratula.Image = CType(resources.GetObject("tsbCaratula.Image"), System.Drawing.Image)
        Me.tsbCaratula.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCaratula.Name = "tsbCaratula"
        Me.tsbCaratula.Size = New System.Drawing.Size(23, 22)
        Me.tsbCaratula.Text = "Carátula"
        'boxTiposExpedientes
        Me.boxTiposExpedientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposExpedientes.EsRequerido = True
        Me.boxTiposExpedientes.FormattingEnabled = True
        Me.boxTiposExpedientes.Location = New System.Drawing.Point(82, 110)
        Me.boxTiposExpedientes.ModoBusqueda = False
        Me.boxTiposExpedientes.Name = "boxTiposExpedientes"
        Me.boxTiposExpedientes.Size = New System.Drawing.Size(352, 21)
        Me.boxTiposExpedientes.TabIndex = 74
        Me.boxTiposExpedientes.TablaCampo = Nothing
        Me.boxTiposExpedientes.TablaNombre = Nothing
        'boxAsignacion
        Me.boxAsignacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxAsignacion.EsRequerido = True
        Me.boxAsignacion.FormattingEnabled = True
        Me.boxAsignacion.Location = New System.Drawing.Point(82, 84)
        Me.boxAsignacion.ModoBusqueda = False
        Me.boxAsignacion.Name = "boxAsignacion"
        Me.boxAsignacion.Size = New System.Drawing.Size(352, 21)
        Me.boxAsignacion.TabIndex = 73
        Me.boxAsignacion.TablaCampo = Nothing
        Me.boxAsignacion.TablaNombre = Nothing
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(19, 86)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(62, 13)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "Asignación:"
        'bnOficinasJudiciales
        Me.bnOficinasJudiciales.AddNewItem = Nothing
        Me.bnOficinasJudiciales.CountItem = Nothing
        Me.bnOficinasJudiciales.DeleteItem = Nothing
        Me.bnOficinasJudiciales.Dock = System.Windows.Forms.DockStyle.None
        Me.bnOficinasJudiciales.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbagregaroficina, Me.tbeditaroficina, Me.tbeliminaroficina})
        Me.bnOficinasJudiciales.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.bnOficinasJudiciales.Location = New System.Drawing.Point(724, 200)
        Me.bnOficinasJudiciales.MoveFirstItem = Nothing
        Me.bnOficinasJudiciales.MoveLastItem = Nothing
        Me.bnOficinasJudiciales.MoveNextItem = Nothing
        Me.bnOficinasJudiciales.MovePreviousItem = Nothing
        Me.bnOficinasJudiciales.Name = "bnOficinasJudiciales"
        Me.bnOficinasJudiciales.PositionItem = Nothing
        Me.bnOficinasJudiciales.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnOficinasJudiciales.Size = New System.Drawing.Size(24, 80)
        Me.bnOficinasJudiciales.TabIndex = 69
        Me.bnOficinasJudiciales.Text = "Oficina Judicial"
        'tbagregaroficina
        Me.tbagregaroficina.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbagregaroficina.Image = CType(resources.GetObject("tbagregaroficina.Image"), System.Drawing.Image)
        Me.tbagregaroficina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbagregaroficina.Name = "tbagregaroficina"
        Me.tbagregaroficina.Size = New System.Drawing.Size(22, 20)
        Me.tbagregaroficina.Text = "Agregar"
        'tbeditaroficina
        Me.tbeditaroficina.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeditaroficina.Image = CType(resources.GetObject("tbeditaroficina.Image"), System.Drawing.Image)
        Me.tbeditaroficina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeditaroficina.Name = "tbeditaroficina"
        Me.tbeditaroficina.Size = New System.Drawing.Size(22, 20)
        Me.tbeditaroficina.Text = "Editar"
        'tbeliminaroficina
        Me.tbeliminaroficina.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeliminaroficina.Image = CType(resources.GetObject("tbeliminaroficina.Image"), System.Drawing.Image)
        Me.tbeliminaroficina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeliminaroficina.Name = "tbeliminaroficina"
        Me.tbeliminaroficina.Size = New System.Drawing.Size(22, 20)
        Me.tbeliminaroficina.Text = "Eliminar"
        'dgRadicaciones
        Me.dgRadicaciones.AllowUserToAddRows = False
        Me.dgRadicaciones.AllowUserToDeleteRows = False
        Me.dgRadicaciones.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgRadicaciones.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgRadicaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgRadicaciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgRadicaciones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenradicaciones})
        Me.dgRadicaciones.Location = New System.Drawing.Point(82, 200)
        Me.dgRadicaciones.MultiSelect = False
        Me.dgRadicaciones.Name = "dgRadicaciones"
        Me.dgRadicaciones.ReadOnly = True
        Me.dgRadicaciones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgRadicaciones.Size = New System.Drawing.Size(639, 106)
        Me.dgRadicaciones.TabIndex = 9
        'imagenradicaciones
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.NullValue = Nothing
        Me.imagenradicaciones.DefaultCellStyle = DataGridViewCellStyle1
        Me.imagenradicaciones.HeaderText = ""
        Me.imagenradicaciones.Image = CType(resources.GetObject("imagenradicaciones.Image"), System.Drawing.Image)
        Me.imagenradicaciones.Name = "imagenradicaciones"
        Me.imagenradicaciones.ReadOnly = True
        Me.imagenradicaciones.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.imagenradicaciones.Width = 5
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(0, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Oficina Judicial:"
        'boxTiposProcesos
        Me.boxTiposProcesos.BackColor = System.Drawing.SystemColors.Window
        Me.boxTiposProcesos.BackgroundStyle.Class = "TextBoxBorder"
        Me.boxTiposProcesos.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.boxTiposProcesos.ButtonClear.Image = CType(resources.GetObject("boxTiposProcesos.ButtonClear.Image"), System.Drawing.Image)
        Me.boxTiposProcesos.ButtonClear.Visible = True
        Me.boxTiposProcesos.ButtonCustom.DisplayPosition = -1
        Me.boxTiposProcesos.ButtonCustom.Image = CType(resources.GetObject("boxTiposProcesos.ButtonCustom.Image"), System.Drawing.Image)
        Me.boxTiposProcesos.ButtonCustom.Visible = True
        Me.boxTiposProcesos.ButtonDropDown.Visible = True
        Me.boxTiposProcesos.KeyboardSearchNoSelectionAllowed = False
        Me.boxTiposProcesos.Location = New System.Drawing.Point(82, 58)
        Me.boxTiposProcesos.Name = "boxTiposProcesos"
        Me.boxTiposProcesos.Size = New System.Drawing.Size(352, 23)
        Me.boxTiposProcesos.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.boxTiposProcesos.TabIndex = 2
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(0, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(81, 13)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "Observaciones:"
        'txtObservaciones
        Me.txtObservaciones.ArchivoFiltro = Nothing
        Me.txtObservaciones.Border.Class = "TextBoxBorder"
        Me.txtObservaciones.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtObservaciones.ButtonCustom.Image = CType(resources.GetObject("txtObservaciones.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtObservaciones.ButtonCustom.Visible = True
        Me.txtObservaciones.EsRequerido = False
        Me.txtObservaciones.Location = New System.Drawing.Point(82, 137)
        Me.txtObservaciones.MinLength = 0
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(639, 57)
        Me.txtObservaciones.SoloNumeros = False
        Me.txtObservaciones.TabIndex = 8
        Me.txtObservaciones.TablaCampo = ""
        Me.txtObservaciones.TablaNombre = ""
        Me.txtObservaciones.TipoBuscador = NetComponentes.NetTextBox.Identificador.INICIA_POR
        Me.txtObservaciones.UsaMenuContextual = True
        Me.txtObservaciones.ValidarCampoClave = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(515, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = "Fecha Fin:"
        'timeFechaFin
        Me.timeFechaFin.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.timeFechaFin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaFin.ButtonCustom.Image = CType(resources.GetObject("timeFechaFin.ButtonCustom.Image"), System.Drawing.Image)
        Me.timeFechaFin.ButtonCustom.Visible = True
        Me.timeFechaFin.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.timeFechaFin.ButtonDropDown.Visible = True
        Me.timeFechaFin.EsRequerido = False
        Me.timeFechaFin.Location = New System.Drawing.Point(576, 84)
        Me.timeFechaFin.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.timeFechaFin.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.timeFechaFin.MonthCalendar.BackgroundStyle.Class = ""
        Me.timeFechaFin.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaFin.MonthCalendar.ClearButtonVisible = True
        Me.timeFechaFin.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.timeFechaFin.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFechaFin.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.timeFechaFin.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.timeFechaFin.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.timeFechaFin.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.timeFechaFin.MonthCalendar.CommandsBackgroundStyle.Class = ""
        Me.timeFechaFin.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaFin.MonthCalendar.DisplayMonth = New Date(2013, 8, 1, 0, 0, 0, 0)
        Me.timeFechaFin.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.timeFechaFin.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.timeFechaFin.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.timeFechaFin.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFechaFin.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.timeFechaFin.MonthCalendar.NavigationBackgroundStyle.Class = ""
        Me.timeFechaFin.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaFin.MonthCalendar.TodayButtonVisible = True
        Me.timeFechaFin.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.timeFechaFin.Name = "timeFechaFin"
        Me.timeFechaFin.Size = New System.Drawing.Size(145, 20)
        Me.timeFechaFin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.timeFechaFin.TabIndex = 6
        Me.timeFechaFin.UsaMenuContextual = False
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(506, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(68, 13)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Fecha Inicio:"
        'timeFechaInicio
        Me.timeFechaInicio.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.timeFechaInicio.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaInicio.ButtonCustom.Image = CType(resources.GetObject("timeFechaInicio.ButtonCustom.Image"), System.Drawing.Image)
        Me.timeFechaInicio.ButtonCustom.Visible = True
        Me.timeFechaInicio.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.timeFechaInicio.ButtonDropDown.Visible = True
        Me.timeFechaInicio.EsRequerido = False
        Me.timeFechaInicio.Location = New System.Drawing.Point(576, 58)
        Me.timeFechaInicio.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.timeFechaInicio.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.timeFechaInicio.MonthCalendar.BackgroundStyle.Class = ""
        Me.timeFechaInicio.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaInicio.MonthCalendar.ClearButtonVisible = True
        Me.timeFechaInicio.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.timeFechaInicio.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFechaInicio.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.timeFechaInicio.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.timeFechaInicio.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemSeparator
        Me.timeFechaInicio.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.timeFechaInicio.MonthCalendar.CommandsBackgroundStyle.Class = ""
        Me.timeFechaInicio.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaInicio.MonthCalendar.DisplayMonth = New Date(2013, 8, 1, 0, 0, 0, 0)
        Me.timeFechaInicio.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.timeFechaInicio.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.timeFechaInicio.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.timeFechaInicio.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFechaInicio.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.timeFechaInicio.MonthCalendar.NavigationBackgroundStyle.Class = ""
        Me.timeFechaInicio.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaInicio.MonthCalendar.TodayButtonVisible = True
        Me.timeFechaInicio.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.timeFechaInicio.Name = "timeFechaInicio"
        Me.timeFechaInicio.Size = New System.Drawing.Size(145, 20)
        Me.timeFechaInicio.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.timeFechaInicio.TabIndex = 5
        Me.timeFechaInicio.UsaMenuContextual = False
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(47, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Tipo:"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(32, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Proceso:"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(478, 113)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Estado:"
        'boxEstadosExpedientes
        Me.boxEstadosExpedientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxEstadosExpedientes.EsRequerido = True
        Me.boxEstadosExpedientes.FormattingEnabled = True
        Me.boxEstadosExpedientes.Location = New System.Drawing.Point(524, 110)
        Me.boxEstadosExpedientes.ModoBusqueda = False
        Me.boxEstadosExpedientes.Name = "boxEstadosExpedientes"
        Me.boxEstadosExpedientes.Size = New System.Drawing.Size(197, 21)
        Me.boxEstadosExpedientes.TabIndex = 7
        Me.boxEstadosExpedientes.TablaCampo = Nothing
        Me.boxEstadosExpedientes.TablaNombre = Nothing
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(44, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Autos:"
        'txtAutos
        Me.txtAutos.ArchivoFiltro = Nothing
        Me.txtAutos.BackColor = System.Drawing.Color.White
        Me.txtAutos.Border.Class = "TextBoxBorder"
        Me.txtAutos.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAutos.ButtonCustom.Image = CType(resources.GetObject("txtAutos.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtAutos.ButtonCustom.Visible = True
        Me.txtAutos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAutos.EsRequerido = True
        Me.txtAutos.Location = New System.Drawing.Point(82, 31)
        Me.txtAutos.MinLength = 0
        Me.txtAutos.Name = "txtAutos"
        Me.txtAutos.Size = New System.Drawing.Size(639, 22)
        Me.txtAutos.SoloNumeros = False
        Me.txtAutos.TabIndex = 1
        Me.txtAutos.TablaCampo = ""
        Me.txtAutos.TablaNombre = ""
        Me.txtAutos.TipoBuscador = NetComponentes.NetTextBox.Identificador.INICIA_POR
        Me.txtAutos.UsaMenuContextual = True
        Me.txtAutos.ValidarCampoClave = False
        'tbActuaciones
        Me.tbActuaciones.Controls.Add(Me.tabHistorial)
        Me.tbActuaciones.Location = New System.Drawing.Point(4, 22)
        Me.tbActuaciones.Name = "tbActuaciones"
        Me.tbActuaciones.Padding = New System.Windows.Forms.Padding(3)
        Me.tbActuaciones.Size = New System.Drawing.Size(639, 350)
        Me.tbActuaciones.TabIndex = 3
        Me.tbActuaciones.Text = "Actuaciones"
        Me.tbActuaciones.UseVisualStyleBackColor = True
        'tabHistorial
        Me.tabHistorial.Controls.Add(Me.tbGeneral)
        Me.tabHistorial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabHistorial.Location = New System.Drawing.Point(3, 3)
        Me.tabHistorial.Name = "tabHistorial"
        Me.tabHistorial.SelectedIndex = 0
        Me.tabHistorial.Size = New System.Drawing.Size(633, 344)
        Me.tabHistorial.TabIndex = 0
        'tbGeneral
        Me.tbGeneral.Controls.Add(Me.dgActuaciones)
        Me.tbGeneral.Controls.Add(Me.bnActuaciones)
        Me.tbGeneral.Location = New System.Drawing.Point(4, 22)
        Me.tbGeneral.Name = "tbGeneral"
        Me.tbGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.tbGeneral.Size = New System.Drawing.Size(625, 318)
        Me.tbGeneral.TabIndex = 0
        Me.tbGeneral.Text = "General"
        Me.tbGeneral.UseVisualStyleBackColor = True
        'dgActuaciones
        Me.dgActuaciones.AllowUserToAddRows = False
        Me.dgActuaciones.AllowUserToDeleteRows = False
        Me.dgActuaciones.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgActuaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgActuaciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgActuaciones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenactuaciones, Me.imagenactuacionesadjunto, Me.imagenactuacionesvencimiento, Me.imagenseleccionado})
        Me.dgActuaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgActuaciones.Location = New System.Drawing.Point(3, 28)
        Me.dgActuaciones.MultiSelect = False
        Me.dgActuaciones.Name = "dgActuaciones"
        Me.dgActuaciones.ReadOnly = True
        Me.dgActuaciones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgActuaciones.Size = New System.Drawing.Size(619, 287)
        Me.dgActuaciones.TabIndex = 11
        'imagenactuaciones
        Me.imagenactuaciones.HeaderText = ""
        Me.imagenactuaciones.Image = CType(resources.GetObject("imagenactuaciones.Image"), System.Drawing.Image)
        Me.imagenactuaciones.Name = "imagenactuaciones"
        Me.imagenactuaciones.ReadOnly = True
        Me.imagenactuaciones.Width = 5
        'imagenactuacionesadjunto
        Me.imagenactuacionesadjunto.HeaderText = ""
        Me.imagenactuacionesadjunto.Name = "imagenactuacionesadjunto"
        Me.imagenactuacionesadjunto.ReadOnly = True
        Me.imagenactuacionesadjunto.Width = 50
        'imagenactuacionesvencimiento
        Me.imagenactuacionesvencimiento.HeaderText = ""
        Me.imagenactuacionesvencimiento.Name = "imagenactuacionesvencimiento"
        Me.imagenactuacionesvencimiento.ReadOnly = True
        Me.imagenactuacionesvencimiento.Width = 50
        'imagenseleccionado
        Me.imagenseleccionado.HeaderText = ""
        Me.imagenseleccionado.Name = "imagenseleccionado"
        Me.imagenseleccionado.ReadOnly = True
        'bnActuaciones
        Me.bnActuaciones.AddNewItem = Nothing
        Me.bnActuaciones.CountItem = Nothing
        Me.bnActuaciones.DeleteItem = Nothing
        Me.bnActuaciones.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbagregaractuacion, Me.tbeditaractuacion, Me.tbeliminaractuacion, Me.tbarchivo, Me.tbenviarmail})
        Me.bnActuaciones.Location = New System.Drawing.Point(3, 3)
        Me.bnActuaciones.MoveFirstItem = Nothing
        Me.bnActuaciones.MoveLastItem = Nothing
        Me.bnActuaciones.MoveNextItem = Nothing
        Me.bnActuaciones.MovePreviousItem = Nothing
        Me.bnActuaciones.Name = "bnActuaciones"
        Me.bnActuaciones.PositionItem = Nothing
        Me.bnActuaciones.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnActuaciones.Size = New System.Drawing.Size(619, 25)
        Me.bnActuaciones.TabIndex = 8
        Me.bnActuaciones.Text = "Historial"
        'tbagregaractuacion
        Me.tbagregaractuacion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbagregaractuacion.Image = CType(resources.GetObject("tbagregaractuacion.Image"), System.Drawing.Image)
        Me.tbagregaractuacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbagregaractuacion.Name = "tbagregaractuacion"
        Me.tbagregaractuacion.Size = New System.Drawing.Size(23, 22)
        Me.tbagregaractuacion.Text = "Agregar"
        'tbeditaractuacion
        Me.tbeditaractuacion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeditaractuacion.Image = CType(resources.GetObject("tbeditaractuacion.Image"), System.Drawing.Image)
        Me.tbeditaractuacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeditaractuacion.Name = "tbeditaractuacion"
        Me.tbeditaractuacion.Size = New System.Drawing.Size(23, 22)
        Me.tbeditaractuacion.Text = "Editar"
        'tbeliminaractuacion
        Me.tbeliminaractuacion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeliminaractuacion.Image = CType(resources.GetObject("tbeliminaractuacion.Image"), System.Drawing.Image)
        Me.tbeliminaractuacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeliminaractuacion.Name = "tbeliminaractuacion"
        Me.tbeliminaractuacion.Size = New System.Drawing.Size(23, 22)
        Me.tbeliminaractuacion.Text = "Eliminar"
        'tbarchivo
        Me.tbarchivo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbarchivo.Image = CType(resources.GetObject("tbarchivo.Image"), System.Drawing.Image)
        Me.tbarchivo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbarchivo.Name = "tbarchivo"
        Me.tbarchivo.Size = New System.Drawing.Size(23, 22)
        Me.tbarchivo.Text = "Archivo"
        'tbenviarmail
        Me.tbenviarmail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbenviarmail.Image = CType(resources.GetObject("tbenviarmail.Image"), System.Drawing.Image)
        Me.tbenviarmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbenviarmail.Name = "tbenviarmail"
        Me.tbenviarmail.Size = New System.Drawing.Size(23, 22)
        Me.tbenviarmail.Text = "Enviar mail"
        Me.tbenviarmail.ToolTipText = "Enviar mail"
        'tbPartes
        Me.tbPartes.Controls.Add(Me.tabPartes)
        Me.tbPartes.Location = New System.Drawing.Point(4, 22)
        Me.tbPartes.Name = "tbPartes"
        Me.tbPartes.Size = New System.Drawing.Size(639, 350)
        Me.tbPartes.TabIndex = 4
        Me.tbPartes.Text = "Partes"
        Me.tbPartes.UseVisualStyleBackColor = True
        'tabPartes
        Me.tabPartes.Controls.Add(Me.tbGeneralPartes)
        Me.tabPartes.Controls.Add(Me.tbDomiciliosPartes)
        Me.tabPartes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPartes.Location = New System.Drawing.Point(0, 0)
        Me.tabPartes.Name = "tabPartes"
        Me.tabPartes.SelectedIndex = 0
        Me.tabPartes.Size = New System.Drawing.Size(639, 350)
        Me.tabPartes.TabIndex = 17
        'tbGeneralPartes
        Me.tbGeneralPartes.Controls.Add(Me.dgPartes)
        Me.tbGeneralPartes.Controls.Add(Me.bnPartes)
        Me.tbGeneralPartes.Location = New System.Drawing.Point(4, 22)
        Me.tbGeneralPartes.Name = "tbGeneralPartes"
        Me.tbGeneralPartes.Padding = New System.Windows.Forms.Padding(3)
        Me.tbGeneralPartes.Size = New System.Drawing.Size(631, 324)
        Me.tbGeneralPartes.TabIndex = 0
        Me.tbGeneralPartes.Text = "General"
        Me.tbGeneralPartes.UseVisualStyleBackColor = True
        'dgPartes
        Me.dgPartes.AllowUserToAddRows = False
        Me.dgPartes.AllowUserToDeleteRows = False
        Me.dgPartes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgPartes.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgPartes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgPartes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPartes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenpartes, Me.escliente})
        Me.dgPartes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgPartes.Location = New System.Drawing.Point(3, 28)
        Me.dgPartes.MultiSelect = False
        Me.dgPartes.Name = "dgPartes"
        Me.dgPartes.ReadOnly = True
        Me.dgPartes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPartes.Size = New System.Drawing.Size(625, 293)
        Me.dgPartes.TabIndex = 18
        'imagenpartes
        Me.imagenpartes.HeaderText = ""
        Me.imagenpartes.Image = CType(resources.GetObject("imagenpartes.Image"), System.Drawing.Image)
        Me.imagenpartes.Name = "imagenpartes"
        Me.imagenpartes.ReadOnly = True
        Me.imagenpartes.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.imagenpartes.Width = 5
        'escliente
        Me.escliente.HeaderText = ""
        Me.escliente.Name = "escliente"
        Me.escliente.ReadOnly = True
        Me.escliente.Width = 5
        'bnPartes
        Me.bnPartes.AddNewItem = Nothing
        Me.bnPartes.CountItem = Nothing
        Me.bnPartes.DeleteItem = Nothing
        Me.bnPartes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregarparte, Me.editarparte, Me.eliminarparte})
        Me.bnPartes.Location = New System.Drawing.Point(3, 3)
        Me.bnPartes.MoveFirstItem = Nothing
        Me.bnPartes.MoveLastItem = Nothing
        Me.bnPartes.MoveNextItem = Nothing
        Me.bnPartes.MovePreviousItem = Nothing
        Me.bnPartes.Name = "bnPartes"
        Me.bnPartes.PositionItem = Nothing
        Me.bnPartes.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnPartes.Size = New System.Drawing.Size(625, 25)
        Me.bnPartes.TabIndex = 17
        Me.bnPartes.Text = "Tipos de Partes"
        'agregarparte
        Me.agregarparte.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.agregarparte.Image = CType(resources.GetObject("agregarparte.Image"), System.Drawing.Image)
        Me.agregarparte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.agregarparte.Name = "agregarparte"
        Me.agregarparte.Size = New System.Drawing.Size(23, 22)
        Me.agregarparte.Text = "Agregar"
        'editarparte
        Me.editarparte.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.editarparte.Image = CType(resources.GetObject("editarparte.Image"), System.Drawing.Image)
        Me.editarparte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editarparte.Name = "editarparte"
        Me.editarparte.Size = New System.Drawing.Size(23, 22)
        Me.editarparte.Text = "Editar"
        'eliminarparte
        Me.eliminarparte.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.eliminarparte.Image = CType(resources.GetObject("eliminarparte.Image"), System.Drawing.Image)
        Me.eliminarparte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.eliminarparte.Name = "eliminarparte"
        Me.eliminarparte.Size = New System.Drawing.Size(23, 22)
        Me.eliminarparte.Text = "Eliminar"
        'tbDomiciliosPartes
        Me.tbDomiciliosPartes.Controls.Add(Me.dgDomicilios)
        Me.tbDomiciliosPartes.Controls.Add(Me.bnDomicilios)
        Me.tbDomiciliosPartes.Location = New System.Drawing.Point(4, 22)
        Me.tbDomiciliosPartes.Name = "tbDomiciliosPartes"
        Me.tbDomiciliosPartes.Size = New System.Drawing.Size(773, 286)
        Me.tbDomiciliosPartes.TabIndex = 1
        Me.tbDomiciliosPartes.Text = "Domicilios"
        Me.tbDomiciliosPartes.UseVisualStyleBackColor = True
        'dgDomicilios
        Me.dgDomicilios.AllowUserToAddRows = False
        Me.dgDomicilios.AllowUserToDeleteRows = False
        Me.dgDomicilios.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgDomicilios.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgDomicilios.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgDomicilios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDomicilios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagendomicilios})
        Me.dgDomicilios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgDomicilios.Location = New System.Drawing.Point(0, 25)
        Me.dgDomicilios.MultiSelect = False
        Me.dgDomicilios.Name = "dgDomicilios"
        Me.dgDomicilios.ReadOnly = True
        Me.dgDomicilios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDomicilios.Size = New System.Drawing.Size(773, 261)
        Me.dgDomicilios.TabIndex = 19
        'imagendomicilios
        Me.imagendomicilios.HeaderText = ""
        Me.imagendomicilios.Image = CType(resources.GetObject("imagendomicilios.Image"), System.Drawing.Image)
        Me.imagendomicilios.Name = "imagendomicilios"
        Me.imagendomicilios.ReadOnly = True
        Me.imagendomicilios.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.imagendomicilios.Width = 5
        'bnDomicilios
        Me.bnDomicilios.AddNewItem = Nothing
        Me.bnDomicilios.CountItem = Nothing
        Me.bnDomicilios.DeleteItem = Nothing
        Me.bnDomicilios.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregar, Me.editar, Me.eliminar, Me.ubicacion})
        Me.bnDomicilios.Location = New System.Drawing.Point(0, 0)
        Me.bnDomicilios.MoveFirstItem = Nothing
        Me.bnDomicilios.MoveLastItem = Nothing
        Me.bnDomicilios.MoveNextItem = Nothing
        Me.bnDomicilios.MovePreviousItem = Nothing
        Me.bnDomicilios.Name = "bnDomicilios"
        Me.bnDomicilios.PositionItem = Nothing
        Me.bnDomicilios.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnDomicilios.Size = New System.Drawing.Size(773, 25)
        Me.bnDomicilios.TabIndex = 17
        Me.bnDomicilios.Text = "Domicilios"
        'agregar
        Me.agregar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.agregar.Image = CType(resources.GetObject("agregar.Image"), System.Drawing.Image)
        Me.agregar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.agregar.Name = "agregar"
        Me.agregar.Size = New System.Drawing.Size(23, 22)
        Me.agregar.Text = "Agregar"
        'editar
        Me.editar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.editar.Image = CType(resources.GetObject("editar.Image"), System.Drawing.Image)
        Me.editar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editar.Name = "editar"
        Me.editar.Size = New System.Drawing.Size(23, 22)
        Me.editar.Text = "Editar"
        'eliminar
        Me.eliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.eliminar.Image = CType(resources.GetObject("eliminar.Image"), System.Drawing.Image)
        Me.eliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.eliminar.Name = "eliminar"
        Me.eliminar.Size = New System.Drawing.Size(23, 22)
        Me.eliminar.Text = "Eliminar"
        'ubicacion
        Me.ubicacion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ubicacion.Image = CType(resources.GetObject("ubicacion.Image"), System.Drawing.Image)
        Me.ubicacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ubicacion.Name = "ubicacion"
        Me.ubicacion.Size = New System.Drawing.Size(23, 22)
        Me.ubicacion.Text = "Ubicación"
        'tbPruebas
        Me.tbPruebas.Controls.Add(Me.devPruebas)
        Me.tbPruebas.Controls.Add(Me.bnPruebas)
        Me.tbPruebas.Location = New System.Drawing.Point(4, 22)
        Me.tbPruebas.Name = "tbPruebas"
        Me.tbPruebas.Size = New System.Drawing.Size(639, 350)
        Me.tbPruebas.TabIndex = 5
        Me.tbPruebas.Text = "Pruebas"
        Me.tbPruebas.UseVisualStyleBackColor = True
        'devPruebas
        Me.devPruebas.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.devPruebas.AllowDrop = True
        Me.devPruebas.BackColor = System.Drawing.SystemColors.Window
        Me.devPruebas.BackgroundStyle.Class = "TreeBorderKey"
        Me.devPruebas.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.devPruebas.ColumnsBackgroundStyle = Me.ElementStyle6
        Me.devPruebas.ColumnsVisible = False
        Me.devPruebas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.devPruebas.Location = New System.Drawing.Point(0, 25)
        Me.devPruebas.Name = "devPruebas"
        Me.devPruebas.Nodes.AddRange(New DevComponents.AdvTree.Node() {Me.Node2})
        Me.devPruebas.NodesConnector = Me.NodeConnector2
        Me.devPruebas.NodeStyle = Me.ElementStyle6
        Me.devPruebas.PathSeparator = ";"
        Me.devPruebas.SelectionBoxStyle = DevComponents.AdvTree.eSelectionStyle.FullRowSelect
        Me.devPruebas.Size = New System.Drawing.Size(639, 325)
        Me.devPruebas.Styles.Add(Me.ElementStyle6)
        Me.devPruebas.Styles.Add(Me.ElementStyle7)
        Me.devPruebas.Styles.Add(Me.ElementStyle8)
        Me.devPruebas.Styles.Add(Me.ElementStyle9)
        Me.devPruebas.Styles.Add(Me.ElementStyle10)
        Me.devPruebas.TabIndex = 13
        'ElementStyle6
        Me.ElementStyle6.Class = ""
        Me.ElementStyle6.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle6.Name = "ElementStyle6"
        Me.ElementStyle6.TextColor = System.Drawing.SystemColors.ControlText
        'Node2
        Me.Node2.Expanded = True
        Me.Node2.Name = "Node2"
        Me.Node2.Text = "Node1"
        'NodeConnector2
        Me.NodeConnector2.LineColor = System.Drawing.SystemColors.ControlText
        'ElementStyle7
        Me.ElementStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.ElementStyle7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.ElementStyle7.BackColorGradientAngle = 90
        Me.ElementStyle7.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle7.BorderBottomWidth = 1
        Me.ElementStyle7.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle7.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle7.BorderLeftWidth = 1
        Me.ElementStyle7.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle7.BorderRightWidth = 1
        Me.ElementStyle7.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle7.BorderTopWidth = 1
        Me.ElementStyle7.Class = ""
        Me.ElementStyle7.CornerDiameter = 4
        Me.ElementStyle7.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle7.Description = "Blue"
        Me.ElementStyle7.Name = "ElementStyle7"
        Me.ElementStyle7.PaddingBottom = 1
        Me.ElementStyle7.PaddingLeft = 1
        Me.ElementStyle7.PaddingRight = 1
        Me.ElementStyle7.PaddingTop = 1
        Me.ElementStyle7.TextColor = System.Drawing.Color.Black
        'ElementStyle8
        Me.ElementStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.ElementStyle8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.ElementStyle8.BackColorGradientAngle = 90
        Me.ElementStyle8.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle8.BorderBottomWidth = 1
        Me.ElementStyle8.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle8.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle8.BorderLeftWidth = 1
        Me.ElementStyle8.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle8.BorderRightWidth = 1
        Me.ElementStyle8.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle8.BorderTopWidth = 1
        Me.ElementStyle8.Class = ""
        Me.ElementStyle8.CornerDiameter = 4
        Me.ElementStyle8.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle8.Description = "Lemon"
        Me.ElementStyle8.Name = "ElementStyle8"
        Me.ElementStyle8.PaddingBottom = 1
        Me.ElementStyle8.PaddingLeft = 1
        Me.ElementStyle8.PaddingRight = 1
        Me.ElementStyle8.PaddingTop = 1
        Me.ElementStyle8.TextColor = System.Drawing.Color.Black
        'ElementStyle9
        Me.ElementStyle9.BackColor = System.Drawing.Color.White
        Me.ElementStyle9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ElementStyle9.BackColorGradientAngle = 90
        Me.ElementStyle9.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle9.BorderBottomWidth = 1
        Me.ElementStyle9.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle9.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle9.BorderLeftWidth = 1
        Me.ElementStyle9.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle9.BorderRightWidth = 1
        Me.ElementStyle9.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle9.BorderTopWidth = 1
        Me.ElementStyle9.Class = ""
        Me.ElementStyle9.CornerDiameter = 4
        Me.ElementStyle9.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle9.Description = "Gray"
        Me.ElementStyle9.Name = "ElementStyle9"
        Me.ElementStyle9.PaddingBottom = 1
        Me.ElementStyle9.PaddingLeft = 1
        Me.ElementStyle9.PaddingRight = 1
        Me.ElementStyle9.PaddingTop = 1
        Me.ElementStyle9.TextColor = System.Drawing.Color.Black
        'ElementStyle10
        Me.ElementStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.ElementStyle10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ElementStyle10.BackColorGradientAngle = 90
        Me.ElementStyle10.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle10.BorderBottomWidth = 1
        Me.ElementStyle10.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle10.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle10.BorderLeftWidth = 1
        Me.ElementStyle10.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle10.BorderRightWidth = 1
        Me.ElementStyle10.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle10.BorderTopWidth = 1
        Me.ElementStyle10.Class = ""
        Me.ElementStyle10.CornerDiameter = 4
        Me.ElementStyle10.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle10.Description = "Silver"
        Me.ElementStyle10.Name = "ElementStyle10"
        Me.ElementStyle10.PaddingBottom = 1
        Me.ElementStyle10.PaddingLeft = 1
        Me.ElementStyle10.PaddingRight = 1
        Me.ElementStyle10.PaddingTop = 1
        Me.ElementStyle10.TextColor = System.Drawing.Color.Black
        'bnPruebas
        Me.bnPruebas.AddNewItem = Nothing
        Me.bnPruebas.CountItem = Nothing
        Me.bnPruebas.DeleteItem = Nothing
        Me.bnPruebas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbagregarprueba, Me.tbeditarprueba, Me.tbeliminarprueba})
        Me.bnPruebas.Location = New System.Drawing.Point(0, 0)
        Me.bnPruebas.MoveFirstItem = Nothing
        Me.bnPruebas.MoveLastItem = Nothing
        Me.bnPruebas.MoveNextItem = Nothing
        Me.bnPruebas.MovePreviousItem = Nothing
        Me.bnPruebas.Name = "bnPruebas"
        Me.bnPruebas.PositionItem = Nothing
        Me.bnPruebas.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnPruebas.Size = New System.Drawing.Size(639, 25)
        Me.bnPruebas.TabIndex = 12
        Me.bnPruebas.Text = "Historial"
        'tbagregarprueba
        Me.tbagregarprueba.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbagregarprueba.Image = CType(resources.GetObject("tbagregarprueba.Image"), System.Drawing.Image)
        Me.tbagregarprueba.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbagregarprueba.Name = "tbagregarprueba"
        Me.tbagregarprueba.Size = New System.Drawing.Size(23, 22)
        Me.tbagregarprueba.Text = "Agregar"
        'tbeditarprueba
        Me.tbeditarprueba.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeditarprueba.Image = CType(resources.GetObject("tbeditarprueba.Image"), System.Drawing.Image)
        Me.tbeditarprueba.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeditarprueba.Name = "tbeditarprueba"
        Me.tbeditarprueba.Size = New System.Drawing.Size(23, 22)
        Me.tbeditarprueba.Text = "Editar"
        'tbeliminarprueba
        Me.tbeliminarprueba.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeliminarprueba.Image = CType(resources.GetObject("tbeliminarprueba.Image"), System.Drawing.Image)
        Me.tbeliminarprueba.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeliminarprueba.Name = "tbeliminarprueba"
        Me.tbeliminarprueba.Size = New System.Drawing.Size(23, 22)
        Me.tbeliminarprueba.Text = "Eliminar"
        'tbFacturacion
        Me.tbFacturacion.Controls.Add(Me.tabFacturacion)
        Me.tbFacturacion.Location = New System.Drawing.Point(4, 22)
        Me.tbFacturacion.Name = "tbFacturacion"
        Me.tbFacturacion.Size = New System.Drawing.Size(639, 350)
        Me.tbFacturacion.TabIndex = 9
        Me.tbFacturacion.Text = "Facturación"
        Me.tbFacturacion.UseVisualStyleBackColor = True
        'tabFacturacion
        Me.tabFacturacion.Controls.Add(Me.tbDetalle)
        Me.tabFacturacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabFacturacion.Location = New System.Drawing.Point(0, 0)
        Me.tabFacturacion.Name = "tabFacturacion"
        Me.tabFacturacion.SelectedIndex = 0
        Me.tabFacturacion.Size = New System.Drawing.Size(639, 350)
        Me.tabFacturacion.TabIndex = 0
        'tbDetalle
        Me.tbDetalle.Controls.Add(Me.tabFacturacionDetalle)
        Me.tbDetalle.Location = New System.Drawing.Point(4, 22)
        Me.tbDetalle.Name = "tbDetalle"
        Me.tbDetalle.Padding = New System.Windows.Forms.Padding(3)
        Me.tbDetalle.Size = New System.Drawing.Size(631, 324)
        Me.tbDetalle.TabIndex = 0
        Me.tbDetalle.Text = "Facturación"
        Me.tbDetalle.UseVisualStyleBackColor = True
        'tabFacturacionDetalle
        Me.tabFacturacionDetalle.Controls.Add(Me.tbConceptos)
        Me.tabFacturacionDetalle.Controls.Add(Me.tbTotales)
        Me.tabFacturacionDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabFacturacionDetalle.Location = New System.Drawing.Point(3, 3)
        Me.tabFacturacionDetalle.Name = "tabFacturacionDetalle"
        Me.tabFacturacionDetalle.SelectedIndex = 0
        Me.tabFacturacionDetalle.Size = New System.Drawing.Size(625, 318)
        Me.tabFacturacionDetalle.TabIndex = 23
        'tbConceptos
        Me.tbConceptos.Controls.Add(Me.dgConceptos)
        Me.tbConceptos.Controls.Add(Me.lblTotal)
        Me.tbConceptos.Controls.Add(Me.bnFacturacion)
        Me.tbConceptos.Location = New System.Drawing.Point(4, 22)
        Me.tbConceptos.Name = "tbConceptos"
        Me.tbConceptos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbConceptos.Size = New System.Drawing.Size(617, 292)
        Me.tbConceptos.TabIndex = 0
        Me.tbConceptos.Text = "Conceptos"
        Me.tbConceptos.UseVisualStyleBackColor = True
        'dgConceptos
        Me.dgConceptos.AllowUserToAddRows = False
        Me.dgConceptos.AllowUserToDeleteRows = False
        Me.dgConceptos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgConceptos.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgConceptos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgConceptos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgConceptos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenconcepto})
        Me.dgConceptos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgConceptos.Location = New System.Drawing.Point(3, 47)
        Me.dgConceptos.MultiSelect = False
        Me.dgConceptos.Name = "dgConceptos"
        Me.dgConceptos.ReadOnly = True
        Me.dgConceptos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgConceptos.Size = New System.Drawing.Size(611, 242)
        Me.dgConceptos.TabIndex = 26
        'imagenconcepto
        Me.imagenconcepto.HeaderText = ""
        Me.imagenconcepto.Image = CType(resources.GetObject("imagenconcepto.Image"), System.Drawing.Image)
        Me.imagenconcepto.Name = "imagenconcepto"
        Me.imagenconcepto.ReadOnly = True
        Me.imagenconcepto.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.imagenconcepto.Width = 5
        'lblTotal
        Me.lblTotal.BackColor = System.Drawing.Color.Pink
        Me.lblTotal.BackgroundStyle.Class = ""
        Me.lblTotal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(3, 28)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(611, 19)
        Me.lblTotal.TabIndex = 24
        Me.lblTotal.Text = "0"
        Me.lblTotal.TextAlignment = System.Drawing.StringAlignment.Far
        'bnFacturacion
        Me.bnFacturacion.AddNewItem = Nothing
        Me.bnFacturacion.CountItem = Nothing
        Me.bnFacturacion.DeleteItem = Nothing
        Me.bnFacturacion.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbagregarconcepto, Me.tbeditarconcepto, Me.tbeliminarconcepto})
        Me.bnFacturacion.Location = New System.Drawing.Point(3, 3)
        Me.bnFacturacion.MoveFirstItem = Nothing
        Me.bnFacturacion.MoveLastItem = Nothing
        Me.bnFacturacion.MoveNextItem = Nothing
        Me.bnFacturacion.MovePreviousItem = Nothing
        Me.bnFacturacion.Name = "bnFacturacion"
        Me.bnFacturacion.PositionItem = Nothing
        Me.bnFacturacion.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnFacturacion.Size = New System.Drawing.Size(611, 25)
        Me.bnFacturacion.TabIndex = 18
        Me.bnFacturacion.Text = "Tipos de Partes"
        'tbagregarconcepto
        Me.tbagregarconcepto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbagregarconcepto.Image = CType(resources.GetObject("tbagregarconcepto.Image"), System.Drawing.Image)
        Me.tbagregarconcepto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbagregarconcepto.Name = "tbagregarconcepto"
        Me.tbagregarconcepto.Size = New System.Drawing.Size(23, 22)
        Me.tbagregarconcepto.Text = "Agregar"
        'tbeditarconcepto
        Me.tbeditarconcepto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeditarconcepto.Image = CType(resources.GetObject("tbeditarconcepto.Image"), System.Drawing.Image)
        Me.tbeditarconcepto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeditarconcepto.Name = "tbeditarconcepto"
        Me.tbeditarconcepto.Size = New System.Drawing.Size(23, 22)
        Me.tbeditarconcepto.Text = "Editar"
        'tbeliminarconcepto
        Me.tbeliminarconcepto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeliminarconcepto.Image = CType(resources.GetObject("tbeliminarconcepto.Image"), System.Drawing.Image)
        Me.tbeliminarconcepto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeliminarconcepto.Name = "tbeliminarconcepto"
        Me.tbeliminarconcepto.Size = New System.Drawing.Size(23, 22)
        Me.tbeliminarconcepto.Text = "Eliminar"
        'tbTotales
        Me.tbTotales.Controls.Add(Me.dgConceptosTotales)
        Me.tbTotales.Location = New System.Drawing.Point(4, 22)
        Me.tbTotales.Name = "tbTotales"
        Me.tbTotales.Padding = New System.Windows.Forms.Padding(3)
        Me.tbTotales.Size = New System.Drawing.Size(617, 292)
        Me.tbTotales.TabIndex = 1
        Me.tbTotales.Text = "Totales"
        Me.tbTotales.UseVisualStyleBackColor = True
        'dgConceptosTotales
        Me.dgConceptosTotales.AllowUserToAddRows = False
        Me.dgConceptosTotales.AllowUserToDeleteRows = False
        Me.dgConceptosTotales.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgConceptosTotales.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgConceptosTotales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgConceptosTotales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgConceptosTotales.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn2})
        Me.dgConceptosTotales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgConceptosTotales.Location = New System.Drawing.Point(3, 3)
        Me.dgConceptosTotales.MultiSelect = False
        Me.dgConceptosTotales.Name = "dgConceptosTotales"
        Me.dgConceptosTotales.ReadOnly = True
        Me.dgConceptosTotales.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgConceptosTotales.Size = New System.Drawing.Size(611, 286)
        Me.dgConceptosTotales.TabIndex = 24
        'DataGridViewImageColumn2
        Me.DataGridViewImageColumn2.HeaderText = ""
        Me.DataGridViewImageColumn2.Image = CType(resources.GetObject("DataGridViewImageColumn2.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.ReadOnly = True
        Me.DataGridViewImageColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn2.Width = 5
        'tbTareas
        Me.tbTareas.Controls.Add(Me.SplitContainer1)
        Me.tbTareas.Controls.Add(Me.bnTareas)
        Me.tbTareas.Location = New System.Drawing.Point(4, 22)
        Me.tbTareas.Name = "tbTareas"
        Me.tbTareas.Size = New System.Drawing.Size(639, 350)
        Me.tbTareas.TabIndex = 10
        Me.tbTareas.Text = "Tareas"
        Me.tbTareas.UseVisualStyleBackColor = True
        'SplitContainer1
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        'SplitContainer1.Panel1
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label16)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnBuscarTarea)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtBuscarTarea)
        Me.SplitContainer1.Panel1.Controls.Add(Me.rb_Porcentaje)
        Me.SplitContainer1.Panel1.Controls.Add(Me.rb_Asunto)
        'SplitContainer1.Panel2
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgTareas)
        Me.SplitContainer1.Size = New System.Drawing.Size(639, 325)
        Me.SplitContainer1.SplitterDistance = 88
        Me.SplitContainer1.TabIndex = 23
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.Location = New System.Drawing.Point(0, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(408, 13)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Utilice el comodin '%' para realizar una busqueda más amplia. Por ejemplo '%Tarea" & _
            "s%'"
        'btnBuscarTarea
        Me.btnBuscarTarea.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuscarTarea.Bloqueado = False
        Me.btnBuscarTarea.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnBuscarTarea.Enabled = False
        Me.btnBuscarTarea.Location = New System.Drawing.Point(374, 12)
        Me.btnBuscarTarea.Name = "btnBuscarTarea"
        Me.btnBuscarTarea.PermisoIdentificador = NetComponentes.NetButton.Identificador.ACT
        Me.btnBuscarTarea.ProcesoNombre = "btnBuscarTarea"
        Me.btnBuscarTarea.Size = New System.Drawing.Size(65, 30)
        Me.btnBuscarTarea.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnBuscarTarea.TabIndex = 28
        Me.btnBuscarTarea.TeclaAbreviada = Nothing
        Me.btnBuscarTarea.Text = "&Buscar"
        'txtBuscarTarea
        Me.txtBuscarTarea.ArchivoFiltro = Nothing
        Me.txtBuscarTarea.BackColor = System.Drawing.Color.White
        Me.txtBuscarTarea.Border.Class = "TextBoxBorder"
        Me.txtBuscarTarea.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBuscarTarea.ButtonCustom.Image = CType(resources.GetObject("txtBuscarTarea.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtBuscarTarea.ButtonCustom.Visible = True
        Me.txtBuscarTarea.EsRequerido = False
        Me.txtBuscarTarea.Location = New System.Drawing.Point(170, 16)
        Me.txtBuscarTarea.MinLength = 0
        Me.txtBuscarTarea.Name = "txtBuscarTarea"
        Me.txtBuscarTarea.Size = New System.Drawing.Size(198, 22)
        Me.txtBuscarTarea.SoloNumeros = False
        Me.txtBuscarTarea.TabIndex = 27
        Me.txtBuscarTarea.TablaCampo = ""
        Me.txtBuscarTarea.TablaNombre = ""
        Me.txtBuscarTarea.TipoBuscador = NetComponentes.NetTextBox.Identificador.INICIA_POR
        Me.txtBuscarTarea.UsaMenuContextual = False
        Me.txtBuscarTarea.ValidarCampoClave = False
        'rb_Porcentaje
        Me.rb_Porcentaje.AutoSize = True
        Me.rb_Porcentaje.Location = New System.Drawing.Point(74, 40)
        Me.rb_Porcentaje.Name = "rb_Porcentaje"
        Me.rb_Porcentaje.Size = New System.Drawing.Size(83, 17)
        Me.rb_Porcentaje.TabIndex = 25
        Me.rb_Porcentaje.Text = "% Realizado"
        Me.rb_Porcentaje.UseVisualStyleBackColor = True
        'rb_Asunto
        Me.rb_Asunto.AutoSize = True
        Me.rb_Asunto.Checked = True
        Me.rb_Asunto.Location = New System.Drawing.Point(74, 17)
        Me.rb_Asunto.Name = "rb_Asunto"
        Me.rb_Asunto.Size = New System.Drawing.Size(61, 17)
        Me.rb_Asunto.TabIndex = 24
        Me.rb_Asunto.TabStop = True
        Me.rb_Asunto.Text = "Asunto:"
        Me.rb_Asunto.UseVisualStyleBackColor = True
        'dgTareas
        Me.dgTareas.AllowUserToAddRows = False
        Me.dgTareas.AllowUserToDeleteRows = False
        Me.dgTareas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgTareas.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgTareas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgTareas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTareas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRIORIDAD_DESC, Me.imagentareas, Me.imagentareas_2, Me.imagentareas_3})
        Me.dgTareas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgTareas.Location = New System.Drawing.Point(0, 0)
        Me.dgTareas.MultiSelect = False
        Me.dgTareas.Name = "dgTareas"
        Me.dgTareas.ReadOnly = True
        Me.dgTareas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTareas.Size = New System.Drawing.Size(639, 233)
        Me.dgTareas.TabIndex = 21
        'PRIORIDAD_DESC
        Me.PRIORIDAD_DESC.HeaderText = "Prioridad"
        Me.PRIORIDAD_DESC.Name = "PRIORIDAD_DESC"
        Me.PRIORIDAD_DESC.ReadOnly = True
        Me.PRIORIDAD_DESC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PRIORIDAD_DESC.Width = 54
        'imagentareas
        Me.imagentareas.HeaderText = ""
        Me.imagentareas.Image = CType(resources.GetObject("imagentareas.Image"), System.Drawing.Image)
        Me.imagentareas.Name = "imagentareas"
        Me.imagentareas.ReadOnly = True
        Me.imagentareas.Width = 5
        'imagentareas_2
        Me.imagentareas_2.HeaderText = ""
        Me.imagentareas_2.Name = "imagentareas_2"
        Me.imagentareas_2.ReadOnly = True
        Me.imagentareas_2.Width = 5
        'imagentareas_3
        Me.imagentareas_3.HeaderText = ""
        Me.imagentareas_3.Name = "imagentareas_3"
        Me.imagentareas_3.ReadOnly = True
        Me.imagentareas_3.Width = 5
        'bnTareas
        Me.bnTareas.AddNewItem = Nothing
        Me.bnTareas.CountItem = Nothing
        Me.bnTareas.DeleteItem = Nothing
        Me.bnTareas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbAgregarTarea, Me.tbEditarTarea, Me.tbEliminarTarea, Me.tbImprimir})
        Me.bnTareas.Location = New System.Drawing.Point(0, 0)
        Me.bnTareas.MoveFirstItem = Nothing
        Me.bnTareas.MoveLastItem = Nothing
        Me.bnTareas.MoveNextItem = Nothing
        Me.bnTareas.MovePreviousItem = Nothing
        Me.bnTareas.Name = "bnTareas"
        Me.bnTareas.PositionItem = Nothing
        Me.bnTareas.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnTareas.Size = New System.Drawing.Size(639, 25)
        Me.bnTareas.TabIndex = 20
        Me.bnTareas.Text = "Etiquetas"
        'tbAgregarTarea
        Me.tbAgregarTarea.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbAgregarTarea.Image = CType(resources.GetObject("tbAgregarTarea.Image"), System.Drawing.Image)
        Me.tbAgregarTarea.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbAgregarTarea.Name = "tbAgregarTarea"
        Me.tbAgregarTarea.Size = New System.Drawing.Size(23, 22)
        Me.tbAgregarTarea.Text = "Agregar"
        'tbEditarTarea
        Me.tbEditarTarea.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbEditarTarea.Image = CType(resources.GetObject("tbEditarTarea.Image"), System.Drawing.Image)
        Me.tbEditarTarea.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbEditarTarea.Name = "tbEditarTarea"
        Me.tbEditarTarea.Size = New System.Drawing.Size(23, 22)
        Me.tbEditarTarea.Text = "Editar"
        'tbEliminarTarea
        Me.tbEliminarTarea.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbEliminarTarea.Image = CType(resources.GetObject("tbEliminarTarea.Image"), System.Drawing.Image)
        Me.tbEliminarTarea.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbEliminarTarea.Name = "tbEliminarTarea"
        Me.tbEliminarTarea.Size = New System.Drawing.Size(23, 22)
        Me.tbEliminarTarea.Text = "Eliminar"
        'tbImprimir
        Me.tbImprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbImprimir.Image = CType(resources.GetObject("tbImprimir.Image"), System.Drawing.Image)
        Me.tbImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbImprimir.Name = "tbImprimir"
        Me.tbImprimir.Size = New System.Drawing.Size(23, 22)
        Me.tbImprimir.Text = "Imprimir"
        'tbAdjuntos
        Me.tbAdjuntos.Controls.Add(Me.tabAdjuntos)
        Me.tbAdjuntos.Location = New System.Drawing.Point(4, 22)
        Me.tbAdjuntos.Name = "tbAdjuntos"
        Me.tbAdjuntos.Size = New System.Drawing.Size(639, 350)
        Me.tbAdjuntos.TabIndex = 8
        Me.tbAdjuntos.Text = "Adjuntos"
        Me.tbAdjuntos.UseVisualStyleBackColor = True
        'tabAdjuntos
        Me.tabAdjuntos.Controls.Add(Me.tbAdjuntos_2)
        Me.tabAdjuntos.Controls.Add(Me.tbAdjuntos_1)
        Me.tabAdjuntos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAdjuntos.Location = New System.Drawing.Point(0, 0)
        Me.tabAdjuntos.Name = "tabAdjuntos"
        Me.tabAdjuntos.SelectedIndex = 0
        Me.tabAdjuntos.Size = New System.Drawing.Size(639, 350)
        Me.tabAdjuntos.TabIndex = 8
        'tbAdjuntos_2
        Me.tbAdjuntos_2.Controls.Add(Me.dgAdjuntosBlob)
        Me.tbAdjuntos_2.Controls.Add(Me.bnAdjuntosBlob)
        Me.tbAdjuntos_2.Controls.Add(Me.Panel1)
        Me.tbAdjuntos_2.Location = New System.Drawing.Point(4, 22)
        Me.tbAdjuntos_2.Name = "tbAdjuntos_2"
        Me.tbAdjuntos_2.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAdjuntos_2.Size = New System.Drawing.Size(631, 324)
        Me.tbAdjuntos_2.TabIndex = 1
        Me.tbAdjuntos_2.Text = "Archivos en la base"
        Me.tbAdjuntos_2.UseVisualStyleBackColor = True
        'dgAdjuntosBlob
        Me.dgAdjuntosBlob.AllowUserToAddRows = False
        Me.dgAdjuntosBlob.AllowUserToDeleteRows = False
        Me.dgAdjuntosBlob.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgAdjuntosBlob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgAdjuntosBlob.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAdjuntosBlob.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenadjuntosblob})
        Me.dgAdjuntosBlob.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgAdjuntosBlob.Location = New System.Drawing.Point(3, 55)
        Me.dgAdjuntosBlob.Name = "dgAdjuntosBlob"
        Me.dgAdjuntosBlob.ReadOnly = True
        Me.dgAdjuntosBlob.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgAdjuntosBlob.Size = New System.Drawing.Size(625, 266)
        Me.dgAdjuntosBlob.TabIndex = 11
        'imagenadjuntosblob
        Me.imagenadjuntosblob.HeaderText = ""
        Me.imagenadjuntosblob.Image = CType(resources.GetObject("imagenadjuntosblob.Image"), System.Drawing.Image)
        Me.imagenadjuntosblob.Name = "imagenadjuntosblob"
        Me.imagenadjuntosblob.ReadOnly = True
        Me.imagenadjuntosblob.Width = 50
        'bnAdjuntosBlob
        Me.bnAdjuntosBlob.AddNewItem = Nothing
        Me.bnAdjuntosBlob.CountItem = Nothing
        Me.bnAdjuntosBlob.DeleteItem = Nothing
        Me.bnAdjuntosBlob.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbAgregarAdjuntosBlob, Me.tbEditarAdjuntosBlob, Me.tbEliminarAdjuntosBlob, Me.tbVerAdjuntoBlob})
        Me.bnAdjuntosBlob.Location = New System.Drawing.Point(3, 30)
        Me.bnAdjuntosBlob.MoveFirstItem = Nothing
        Me.bnAdjuntosBlob.MoveLastItem = Nothing
        Me.bnAdjuntosBlob.MoveNextItem = Nothing
        Me.bnAdjuntosBlob.MovePreviousItem = Nothing
        Me.bnAdjuntosBlob.Name = "bnAdjuntosBlob"
        Me.bnAdjuntosBlob.PositionItem = Nothing
        Me.bnAdjuntosBlob.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnAdjuntosBlob.Size = New System.Drawing.Size(625, 25)
        Me.bnAdjuntosBlob.TabIndex = 10
        Me.bnAdjuntosBlob.Text = "BindingNavigator1"
        'tbAgregarAdjuntosBlob
        Me.tbAgregarAdjuntosBlob.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbAgregarAdjuntosBlob.Image = CType(resources.GetObject("tbAgregarAdjuntosBlob.Image"), System.Drawing.Image)
        Me.tbAgregarAdjuntosBlob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbAgregarAdjuntosBlob.Name = "tbAgregarAdjuntosBlob"
        Me.tbAgregarAdjuntosBlob.Size = New System.Drawing.Size(23, 22)
        Me.tbAgregarAdjuntosBlob.Text = "Agregar"
        'tbEditarAdjuntosBlob
        Me.tbEditarAdjuntosBlob.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbEditarAdjuntosBlob.Image = CType(resources.GetObject("tbEditarAdjuntosBlob.Image"), System.Drawing.Image)
        Me.tbEditarAdjuntosBlob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbEditarAdjuntosBlob.Name = "tbEditarAdjuntosBlob"
        Me.tbEditarAdjuntosBlob.Size = New System.Drawing.Size(23, 22)
        Me.tbEditarAdjuntosBlob.Text = "Editar"
        'tbEliminarAdjuntosBlob
        Me.tbEliminarAdjuntosBlob.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbEliminarAdjuntosBlob.Image = CType(resources.GetObject("tbEliminarAdjuntosBlob.Image"), System.Drawing.Image)
        Me.tbEliminarAdjuntosBlob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbEliminarAdjuntosBlob.Name = "tbEliminarAdjuntosBlob"
        Me.tbEliminarAdjuntosBlob.Size = New System.Drawing.Size(23, 22)
        Me.tbEliminarAdjuntosBlob.Text = "Eliminar"
        'tbVerAdjuntoBlob
        Me.tbVerAdjuntoBlob.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbVerAdjuntoBlob.Image = CType(resources.GetObject("tbVerAdjuntoBlob.Image"), System.Drawing.Image)
        Me.tbVerAdjuntoBlob.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbVerAdjuntoBlob.Name = "tbVerAdjuntoBlob"
        Me.tbVerAdjuntoBlob.Size = New System.Drawing.Size(23, 22)
        Me.tbVerAdjuntoBlob.Text = "Exportar archivo adjunto"
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblAdvertencia)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(625, 27)
        Me.Panel1.TabIndex = 9
        'PictureBox1
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        'lblAdvertencia
        Me.lblAdvertencia.AutoSize = True
        Me.lblAdvertencia.Location = New System.Drawing.Point(33, 9)
        Me.lblAdvertencia.Name = "lblAdvertencia"
        Me.lblAdvertencia.Size = New System.Drawing.Size(216, 13)
        Me.lblAdvertencia.TabIndex = 5
        Me.lblAdvertencia.Text = "El archivo se almacena en la base de datos."
        'tbAdjuntos_1
        Me.tbAdjuntos_1.Controls.Add(Me.dgAdjuntos)
        Me.tbAdjuntos_1.Controls.Add(Me.bnAdjuntos)
        Me.tbAdjuntos_1.Location = New System.Drawing.Point(4, 22)
        Me.tbAdjuntos_1.Name = "tbAdjuntos_1"
        Me.tbAdjuntos_1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAdjuntos_1.Size = New System.Drawing.Size(631, 324)
        Me.tbAdjuntos_1.TabIndex = 0
        Me.tbAdjuntos_1.Text = "Archivos físicos"
        Me.tbAdjuntos_1.UseVisualStyleBackColor = True
        'dgAdjuntos
        Me.dgAdjuntos.AllowUserToAddRows = False
        Me.dgAdjuntos.AllowUserToDeleteRows = False
        Me.dgAdjuntos.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgAdjuntos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgAdjuntos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAdjuntos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenadjuntos})
        Me.dgAdjuntos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgAdjuntos.Location = New System.Drawing.Point(3, 28)
        Me.dgAdjuntos.Name = "dgAdjuntos"
        Me.dgAdjuntos.ReadOnly = True
        Me.dgAdjuntos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgAdjuntos.Size = New System.Drawing.Size(625, 293)
        Me.dgAdjuntos.TabIndex = 7
        'imagenadjuntos
        Me.imagenadjuntos.HeaderText = ""
        Me.imagenadjuntos.Image = CType(resources.GetObject("imagenadjuntos.Image"), System.Drawing.Image)
        Me.imagenadjuntos.Name = "imagenadjuntos"
        Me.imagenadjuntos.ReadOnly = True
        Me.imagenadjuntos.Width = 50
        'bnAdjuntos
        Me.bnAdjuntos.AddNewItem = Nothing
        Me.bnAdjuntos.CountItem = Nothing
        Me.bnAdjuntos.DeleteItem = Nothing
        Me.bnAdjuntos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbagregaradjuntos, Me.tbeditaradjuntos, Me.tbeliminaradjunto, Me.tbverarchivoadjunto, Me.tbunirpdf})
        Me.bnAdjuntos.Location = New System.Drawing.Point(3, 3)
        Me.bnAdjuntos.MoveFirstItem = Nothing
        Me.bnAdjuntos.MoveLastItem = Nothing
        Me.bnAdjuntos.MoveNextItem = Nothing
        Me.bnAdjuntos.MovePreviousItem = Nothing
        Me.bnAdjuntos.Name = "bnAdjuntos"
        Me.bnAdjuntos.PositionItem = Nothing
        Me.bnAdjuntos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnAdjuntos.Size = New System.Drawing.Size(625, 25)
        Me.bnAdjuntos.TabIndex = 6
        Me.bnAdjuntos.Text = "BindingNavigator1"
        'tbagregaradjuntos
        Me.tbagregaradjuntos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbagregaradjuntos.Image = CType(resources.GetObject("tbagregaradjuntos.Image"), System.Drawing.Image)
        Me.tbagregaradjuntos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbagregaradjuntos.Name = "tbagregaradjuntos"
        Me.tbagregaradjuntos.Size = New System.Drawing.Size(23, 22)
        Me.tbagregaradjuntos.Text = "Agregar"
        'tbeditaradjuntos
        Me.tbeditaradjuntos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeditaradjuntos.Image = CType(resources.GetObject("tbeditaradjuntos.Image"), System.Drawing.Image)
        Me.tbeditaradjuntos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeditaradjuntos.Name = "tbeditaradjuntos"
        Me.tbeditaradjuntos.Size = New System.Drawing.Size(23, 22)
        Me.tbeditaradjuntos.Text = "Editar"
        'tbeliminaradjunto
        Me.tbeliminaradjunto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbeliminaradjunto.Image = CType(resources.GetObject("tbeliminaradjunto.Image"), System.Drawing.Image)
        Me.tbeliminaradjunto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbeliminaradjunto.Name = "tbeliminaradjunto"
        Me.tbeliminaradjunto.Size = New System.Drawing.Size(23, 22)
        Me.tbeliminaradjunto.Text = "Eliminar"
        'tbverarchivoadjunto
        Me.tbverarchivoadjunto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbverarchivoadjunto.Image = CType(resources.GetObject("tbverarchivoadjunto.Image"), System.Drawing.Image)
        Me.tbverarchivoadjunto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbverarchivoadjunto.Name = "tbverarchivoadjunto"
        Me.tbverarchivoadjunto.Size = New System.Drawing.Size(23, 22)
        Me.tbverarchivoadjunto.Text = "Ver archivo"
        'tbunirpdf
        Me.tbunirpdf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbunirpdf.Image = CType(resources.GetObject("tbunirpdf.Image"), System.Drawing.Image)
        Me.tbunirpdf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbunirpdf.Name = "tbunirpdf"
        Me.tbunirpdf.Size = New System.Drawing.Size(23, 22)
        Me.tbunirpdf.Text = "Unir archivos PDF"
        'tbUbicacion
        Me.tbUbicacion.Controls.Add(Me.txtObsUbicacion)
        Me.tbUbicacion.Controls.Add(Me.Label13)
        Me.tbUbicacion.Controls.Add(Me.txtCarpeta)
        Me.tbUbicacion.Controls.Add(Me.Label12)
        Me.tbUbicacion.Controls.Add(Me.txtFichero)
        Me.tbUbicacion.Controls.Add(Me.Label11)
        Me.tbUbicacion.Controls.Add(Me.txtNumero)
        Me.tbUbicacion.Controls.Add(Me.Label8)
        Me.tbUbicacion.Controls.Add(Me.txtSeccion)
        Me.tbUbicacion.Controls.Add(Me.Label6)
        Me.tbUbicacion.Location = New System.Drawing.Point(4, 22)
        Me.tbUbicacion.Name = "tbUbicacion"
        Me.tbUbicacion.Padding = New System.Windows.Forms.Padding(3)
        Me.tbUbicacion.Size = New System.Drawing.Size(639, 350)
        Me.tbUbicacion.TabIndex = 1
        Me.tbUbicacion.Text = "Ubicación"
        Me.tbUbicacion.UseVisualStyleBackColor = True
        'txtObsUbicacion
        Me.txtObsUbicacion.ArchivoFiltro = Nothing
        Me.txtObsUbicacion.Border.Class = "TextBoxBorder"
        Me.txtObsUbicacion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtObsUbicacion.ButtonCustom.Image = CType(resources.GetObject("txtObsUbicacion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtObsUbicacion.ButtonCustom.Visible = True
        Me.txtObsUbicacion.EsRequerido = False
        Me.txtObsUbicacion.Location = New System.Drawing.Point(439, 21)
        Me.txtObsUbicacion.MinLength = 0
        Me.txtObsUbicacion.Multiline = True
        Me.txtObsUbicacion.Name = "txtObsUbicacion"
        Me.txtObsUbicacion.Size = New System.Drawing.Size(309, 106)
        Me.txtObsUbicacion.SoloNumeros = False
        Me.txtObsUbicacion.TabIndex = 17
        Me.txtObsUbicacion.TablaCampo = "OBSERVACIONES"
        Me.txtObsUbicacion.TablaNombre = "EXPEDIENTESUBICACION"
        Me.txtObsUbicacion.TipoBuscador = NetComponentes.NetTextBox.Identificador.INICIA_POR
        Me.txtObsUbicacion.UsaMenuContextual = False
        Me.txtObsUbicacion.ValidarCampoClave = False
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(354, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Observaciones:"
        'txtCarpeta
        Me.txtCarpeta.ArchivoFiltro = Nothing
        Me.txtCarpeta.Border.Class = "TextBoxBorder"
        Me.txtCarpeta.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCarpeta.ButtonCustom.Image = CType(resources.GetObject("txtCarpeta.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtCarpeta.ButtonCustom.Visible = True
        Me.txtCarpeta.EsRequerido = False
        Me.txtCarpeta.Location = New System.Drawing.Point(61, 105)
        Me.txtCarpeta.MinLength = 0
        Me.txtCarpeta.Name = "txtCarpeta"
        Me.txtCarpeta.Size = New System.Drawing.Size(269, 22)
        Me.txtCarpeta.SoloNumeros = False
        Me.txtCarpeta.TabIndex = 16
        Me.txtCarpeta.TablaCampo = "CARPETA"
        Me.txtCarpeta.TablaNombre = "EXPEDIENTESUBICACION"
        Me.txtCarpeta.TipoBuscador = NetComponentes.NetTextBox.Identificador.INICIA_POR
        Me.txtCarpeta.UsaMenuContextual = False
        Me.txtCarpeta.ValidarCampoClave = False
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Carpeta:"
        'txtFichero
        Me.txtFichero.ArchivoFiltro = Nothing
        Me.txtFichero.Border.Class = "TextBoxBorder"
        Me.txtFichero.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFichero.ButtonCustom.Image = CType(resources.GetObject("txtFichero.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtFichero.ButtonCustom.Visible = True
        Me.txtFichero.EsRequerido = False
        Me.txtFichero.Location = New System.Drawing.Point(61, 77)
        Me.txtFichero.MinLength = 0
        Me.txtFichero.Name = "txtFichero"
        Me.txtFichero.Size = New System.Drawing.Size(269, 22)
        Me.txtFichero.SoloNumeros = False
        Me.txtFichero.TabIndex = 15
        Me.txtFichero.TablaCampo = "FICHERO"
        Me.txtFichero.TablaNombre = "EXPEDIENTESUBICACION"
        Me.txtFichero.TipoBuscador = NetComponentes.NetTextBox.Identificador.INICIA_POR
        Me.txtFichero.UsaMenuContextual = False
        Me.txtFichero.ValidarCampoClave = False
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Fichero:"
        'txtNumero
        Me.txtNumero.ArchivoFiltro = Nothing
        Me.txtNumero.Border.Class = "TextBoxBorder"
        Me.txtNumero.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNumero.ButtonCustom.Image = CType(resources.GetObject("txtNumero.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtNumero.ButtonCustom.Visible = True
        Me.txtNumero.EsRequerido = False
        Me.txtNumero.Location = New System.Drawing.Point(61, 49)
        Me.txtNumero.MinLength = 0
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(269, 22)
        Me.txtNumero.SoloNumeros = False
        Me.txtNumero.TabIndex = 14
        Me.txtNumero.TablaCampo = "NUMERO"
        Me.txtNumero.TablaNombre = "EXPEDIENTESUBICACION"
        Me.txtNumero.TipoBuscador = NetComponentes.NetTextBox.Identificador.INICIA_POR
        Me.txtNumero.UsaMenuContextual = False
        Me.txtNumero.ValidarCampoClave = False
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Número:"
        'txtSeccion
        Me.txtSeccion.ArchivoFiltro = Nothing
        Me.txtSeccion.BackColor = System.Drawing.Color.White
        Me.txtSeccion.Border.Class = "TextBoxBorder"
        Me.txtSeccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSeccion.ButtonCustom.Image = CType(resources.GetObject("txtSeccion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtSeccion.ButtonCustom.Visible = True
        Me.txtSeccion.EsRequerido = False
        Me.txtSeccion.Location = New System.Drawing.Point(61, 21)
        Me.txtSeccion.MinLength = 0
        Me.txtSeccion.Name = "txtSeccion"
        Me.txtSeccion.Size = New System.Drawing.Size(269, 22)
        Me.txtSeccion.SoloNumeros = False
        Me.txtSeccion.TabIndex = 13
        Me.txtSeccion.TablaCampo = "SECCION"
        Me.txtSeccion.TablaNombre = "EXPEDIENTESUBICACION"
        Me.txtSeccion.TipoBuscador = NetComponentes.NetTextBox.Identificador.INICIA_POR
        Me.txtSeccion.UsaMenuContextual = False
        Me.txtSeccion.ValidarCampoClave = False
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Sección:"
        'tbAccesos
        Me.tbAccesos.Controls.Add(Me.dgAccesos)
        Me.tbAccesos.Controls.Add(Me.bnAccesos)
        Me.tbAccesos.Location = New System.Drawing.Point(4, 22)
        Me.tbAccesos.Name = "tbAccesos"
        Me.tbAccesos.Size = New System.Drawing.Size(639, 350)
        Me.tbAccesos.TabIndex = 6
        Me.tbAccesos.Text = "Accesos"
        Me.tbAccesos.UseVisualStyleBackColor = True
        'dgAccesos
        Me.dgAccesos.AllowUserToAddRows = False
        Me.dgAccesos.AllowUserToDeleteRows = False
        Me.dgAccesos.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgAccesos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgAccesos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAccesos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenaccesos})
        Me.dgAccesos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgAccesos.Location = New System.Drawing.Point(0, 25)
        Me.dgAccesos.MultiSelect = False
        Me.dgAccesos.Name = "dgAccesos"
        Me.dgAccesos.ReadOnly = True
        Me.dgAccesos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgAccesos.Size = New System.Drawing.Size(639, 325)
        Me.dgAccesos.TabIndex = 18
        'imagenaccesos
        Me.imagenaccesos.HeaderText = ""
        Me.imagenaccesos.Image = CType(resources.GetObject("imagenaccesos.Image"), System.Drawing.Image)
        Me.imagenaccesos.Name = "imagenaccesos"
        Me.imagenaccesos.ReadOnly = True
        Me.imagenaccesos.Width = 50
        'bnAccesos
        Me.bnAccesos.AddNewItem = Nothing
        Me.bnAccesos.CountItem = Nothing
        Me.bnAccesos.DeleteItem = Nothing
        Me.bnAccesos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregaraccesos, Me.editaraccesos, Me.eliminaraccesos})
        Me.bnAccesos.Location = New System.Drawing.Point(0, 0)
        Me.bnAccesos.MoveFirstItem = Nothing
        Me.bnAccesos.MoveLastItem = Nothing
        Me.bnAccesos.MoveNextItem = Nothing
        Me.bnAccesos.MovePreviousItem = Nothing
        Me.bnAccesos.Name = "bnAccesos"
        Me.bnAccesos.PositionItem = Nothing
        Me.bnAccesos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnAccesos.Size = New System.Drawing.Size(639, 25)
        Me.bnAccesos.TabIndex = 10
        Me.bnAccesos.Text = "Etiquetas"
        'agregaraccesos
        Me.agregaraccesos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.agregaraccesos.Image = CType(resources.GetObject("agregaraccesos.Image"), System.Drawing.Image)
        Me.agregaraccesos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.agregaraccesos.Name = "agregaraccesos"
        Me.agregaraccesos.Size = New System.Drawing.Size(23, 22)
        Me.agregaraccesos.Text = "Agregar"
        'editaraccesos
        Me.editaraccesos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.editaraccesos.Image = CType(resources.GetObject("editaraccesos.Image"), System.Drawing.Image)
        Me.editaraccesos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editaraccesos.Name = "editaraccesos"
        Me.editaraccesos.Size = New System.Drawing.Size(23, 22)
        Me.editaraccesos.Text = "Editar"
        Me.editaraccesos.Visible = False
        'eliminaraccesos
        Me.eliminaraccesos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.eliminaraccesos.Image = CType(resources.GetObject("eliminaraccesos.Image"), System.Drawing.Image)
        Me.eliminaraccesos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.eliminaraccesos.Name = "eliminaraccesos"
        Me.eliminaraccesos.Size = New System.Drawing.Size(23, 22)
        Me.eliminaraccesos.Text = "Eliminar"
        'tbEtiquetas
        Me.tbEtiquetas.Controls.Add(Me.dgEtiquetas)
        Me.tbEtiquetas.Controls.Add(Me.bnEtiquetas)
        Me.tbEtiquetas.Location = New System.Drawing.Point(4, 22)
        Me.tbEtiquetas.Name = "tbEtiquetas"
        Me.tbEtiquetas.Size = New System.Drawing.Size(639, 350)
        Me.tbEtiquetas.TabIndex = 7
        Me.tbEtiquetas.Text = "Etiquetas"
        Me.tbEtiquetas.UseVisualStyleBackColor = True
        'dgEtiquetas
        Me.dgEtiquetas.AllowUserToAddRows = False
        Me.dgEtiquetas.AllowUserToDeleteRows = False
        Me.dgEtiquetas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgEtiquetas.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgEtiquetas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgEtiquetas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgEtiquetas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagenetiquetas})
        Me.dgEtiquetas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgEtiquetas.Location = New System.Drawing.Point(0, 25)
        Me.dgEtiquetas.MultiSelect = False
        Me.dgEtiquetas.Name = "dgEtiquetas"
        Me.dgEtiquetas.ReadOnly = True
        Me.dgEtiquetas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgEtiquetas.Size = New System.Drawing.Size(639, 325)
        Me.dgEtiquetas.TabIndex = 19
        'imagenetiquetas
        Me.imagenetiquetas.HeaderText = ""
        Me.imagenetiquetas.Image = CType(resources.GetObject("imagenetiquetas.Image"), System.Drawing.Image)
        Me.imagenetiquetas.Name = "imagenetiquetas"
        Me.imagenetiquetas.ReadOnly = True
        Me.imagenetiquetas.Width = 5
        'bnEtiquetas
        Me.bnEtiquetas.AddNewItem = Nothing
        Me.bnEtiquetas.CountItem = Nothing
        Me.bnEtiquetas.DeleteItem = Nothing
        Me.bnEtiquetas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbAgregarEtiqueta, Me.tbEditarEtiqueta, Me.tbEliminarEtiqueta})
        Me.bnEtiquetas.Location = New System.Drawing.Point(0, 0)
        Me.bnEtiquetas.MoveFirstItem = Nothing
        Me.bnEtiquetas.MoveLastItem = Nothing
        Me.bnEtiquetas.MoveNextItem = Nothing
        Me.bnEtiquetas.MovePreviousItem = Nothing
        Me.bnEtiquetas.Name = "bnEtiquetas"
        Me.bnEtiquetas.PositionItem = Nothing
        Me.bnEtiquetas.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnEtiquetas.Size = New System.Drawing.Size(639, 25)
        Me.bnEtiquetas.TabIndex = 8
        Me.bnEtiquetas.Text = "Etiquetas"
        'tbAgregarEtiqueta
        Me.tbAgregarEtiqueta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbAgregarEtiqueta.Image = CType(resources.GetObject("tbAgregarEtiqueta.Image"), System.Drawing.Image)
        Me.tbAgregarEtiqueta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbAgregarEtiqueta.Name = "tbAgregarEtiqueta"
        Me.tbAgregarEtiqueta.Size = New System.Drawing.Size(23, 22)
        Me.tbAgregarEtiqueta.Text = "Agregar"
        'tbEditarEtiqueta
        Me.tbEditarEtiqueta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbEditarEtiqueta.Image = CType(resources.GetObject("tbEditarEtiqueta.Image"), System.Drawing.Image)
        Me.tbEditarEtiqueta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbEditarEtiqueta.Name = "tbEditarEtiqueta"
        Me.tbEditarEtiqueta.Size = New System.Drawing.Size(23, 22)
        Me.tbEditarEtiqueta.Text = "Editar"
        Me.tbEditarEtiqueta.Visible = False
        'tbEliminarEtiqueta
        Me.tbEliminarEtiqueta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbEliminarEtiqueta.Image = CType(resources.GetObject("tbEliminarEtiqueta.Image"), System.Drawing.Image)
        Me.tbEliminarEtiqueta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbEliminarEtiqueta.Name = "tbEliminarEtiqueta"
        Me.tbEliminarEtiqueta.Size = New System.Drawing.Size(23, 22)
        Me.tbEliminarEtiqueta.Text = "Eliminar"
        'btnEtiquetas
        Me.btnEtiquetas.GlobalItem = False
        Me.btnEtiquetas.Image = CType(resources.GetObject("btnEtiquetas.Image"), System.Drawing.Image)
        Me.btnEtiquetas.Name = "btnEtiquetas"
        Me.btnEtiquetas.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnAvery5x2, Me.btnAvery4x2})
        Me.btnEtiquetas.Text = "Etiquetas"
        'btnAvery5x2
        Me.btnAvery5x2.Name = "btnAvery5x2"
        Me.btnAvery5x2.Text = "Avery 5x2"
        'btnAvery4x2
        Me.btnAvery4x2.Name = "btnAvery4x2"
        Me.btnAvery4x2.Text = "Avery 4x2"
        'dsFormExpedientes
        Me.dsFormExpedientes.DataSetName = "dsExpedientes"
        Me.dsFormExpedientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'btnSaldos
        Me.btnSaldos.Image = CType(resources.GetObject("btnSaldos.Image"), System.Drawing.Image)
        Me.btnSaldos.Name = "btnSaldos"
        Me.btnSaldos.Text = "Saldos"
        'btnMisExpedientes
        Me.btnMisExpedientes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnMisExpedientes.Bloqueado = False
        Me.btnMisExpedientes.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnMisExpedientes.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMisExpedientes.Image = CType(resources.GetObject("btnMisExpedientes.Image"), System.Drawing.Image)
        Me.btnMisExpedientes.Location = New System.Drawing.Point(0, 0)
        Me.btnMisExpedientes.Name = "btnMisExpedientes"
        Me.btnMisExpedientes.PermisoIdentificador = NetComponentes.NetButton.Identificador.ACT
        Me.btnMisExpedientes.ProcesoNombre = "btnMisExpedientes"
        Me.btnMisExpedientes.Size = New System.Drawing.Size(129, 21)
        Me.btnMisExpedientes.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnMisExpedientes.TabIndex = 1
        Me.btnMisExpedientes.TeclaAbreviada = Nothing
        Me.btnMisExpedientes.Text = "Mis Expedientes"
        'boxBusquedas
        Me.boxBusquedas.BackColor = System.Drawing.SystemColors.Window
        Me.boxBusquedas.Dock = System.Windows.Forms.DockStyle.Right
        Me.boxBusquedas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxBusquedas.EsRequerido = False
        Me.boxBusquedas.FormattingEnabled = True
        Me.boxBusquedas.Location = New System.Drawing.Point(667, 0)
        Me.boxBusquedas.ModoBusqueda = False
        Me.boxBusquedas.Name = "boxBusquedas"
        Me.boxBusquedas.Size = New System.Drawing.Size(122, 21)
        Me.boxBusquedas.TabIndex = 8
        Me.boxBusquedas.TablaCampo = Nothing
        Me.boxBusquedas.TablaNombre = Nothing
        Me.boxBusquedas.Visible = False
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label15.Location = New System.Drawing.Point(601, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Ordenar por:"
        Me.Label15.Visible = False
        'txtBuscar
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.EXPEDIENTES
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(129, 0)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(472, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 11
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.INICIA_POR
        'frmExpedientes
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 495)
        Me.Name = "frmExpedientes"
        Me.Text = "frmExpedientes"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbBuscar.PerformLayout()
        Me.tbEdicion.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabExpediente.ResumeLayout(False)
        Me.tbDatos.ResumeLayout(False)
        Me.tbDatos.PerformLayout()
        CType(Me.bnDatos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnDatos.ResumeLayout(False)
        Me.bnDatos.PerformLayout()
        CType(Me.bnOficinasJudiciales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnOficinasJudiciales.ResumeLayout(False)
        Me.bnOficinasJudiciales.PerformLayout()
        CType(Me.dgRadicaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timeFechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timeFechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbActuaciones.ResumeLayout(False)
        Me.tabHistorial.ResumeLayout(False)
        Me.tbGeneral.ResumeLayout(False)
        Me.tbGeneral.PerformLayout()
        CType(Me.dgActuaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnActuaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnActuaciones.ResumeLayout(False)
        Me.bnActuaciones.PerformLayout()
        Me.tbPartes.ResumeLayout(False)
        Me.tabPartes.ResumeLayout(False)
        Me.tbGeneralPartes.ResumeLayout(False)
        Me.tbGeneralPartes.PerformLayout()
        CType(Me.dgPartes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnPartes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnPartes.ResumeLayout(False)
        Me.bnPartes.PerformLayout()
        Me.tbDomiciliosPartes.ResumeLayout(False)
        Me.tbDomiciliosPartes.PerformLayout()
        CType(Me.dgDomicilios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnDomicilios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnDomicilios.ResumeLayout(False)
        Me.bnDomicilios.PerformLayout()
        Me.tbPruebas.ResumeLayout(False)
        Me.tbPruebas.PerformLayout()
        CType(Me.devPruebas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnPruebas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnPruebas.ResumeLayout(False)
        Me.bnPruebas.PerformLayout()
        Me.tbFacturacion.ResumeLayout(False)
        Me.tabFacturacion.ResumeLayout(False)
        Me.tbDetalle.ResumeLayout(False)
        Me.tabFacturacionDetalle.ResumeLayout(False)
        Me.tbConceptos.ResumeLayout(False)
        Me.tbConceptos.PerformLayout()
        CType(Me.dgConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnFacturacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnFacturacion.ResumeLayout(False)
        Me.bnFacturacion.PerformLayout()
        Me.tbTotales.ResumeLayout(False)
        CType(Me.dgConceptosTotales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbTareas.ResumeLayout(False)
        Me.tbTareas.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgTareas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnTareas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnTareas.ResumeLayout(False)
        Me.bnTareas.PerformLayout()
        Me.tbAdjuntos.ResumeLayout(False)
        Me.tabAdjuntos.ResumeLayout(False)
        Me.tbAdjuntos_2.ResumeLayout(False)
        Me.tbAdjuntos_2.PerformLayout()
        CType(Me.dgAdjuntosBlob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnAdjuntosBlob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnAdjuntosBlob.ResumeLayout(False)
        Me.bnAdjuntosBlob.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbAdjuntos_1.ResumeLayout(False)
        Me.tbAdjuntos_1.PerformLayout()
        CType(Me.dgAdjuntos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnAdjuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnAdjuntos.ResumeLayout(False)
        Me.bnAdjuntos.PerformLayout()
        Me.tbUbicacion.ResumeLayout(False)
        Me.tbUbicacion.PerformLayout()
        Me.tbAccesos.ResumeLayout(False)
        Me.tbAccesos.PerformLayout()
        CType(Me.dgAccesos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnAccesos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnAccesos.ResumeLayout(False)
        Me.bnAccesos.PerformLayout()
        Me.tbEtiquetas.ResumeLayout(False)
        Me.tbEtiquetas.PerformLayout()
        CType(Me.dgEtiquetas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnEtiquetas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnEtiquetas.ResumeLayout(False)
        Me.bnEtiquetas.PerformLayout()
        CType(Me.dsFormExpedientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
