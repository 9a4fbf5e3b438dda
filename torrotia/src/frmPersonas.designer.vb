Partial Class frmPersonas
    Inherits torrotia.frmABM

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPersonas))
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.tabdatos = New System.Windows.Forms.TabControl()
        Me.tbPersonal = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.chekEsCliente = New System.Windows.Forms.CheckBox()
        Me.boxProvincias = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.txtLocalidad = New NetComponentes.NetTextBox(Me.components)
        Me.txtCiudad = New NetComponentes.NetTextBox(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.boxTiposPersonas = New NetComponentes.NetComboBox(Me.components)
        Me.Label23 = New System.Windows.Forms.Label()
        Me.boxSexo = New NetComponentes.NetComboBox(Me.components)
        Me.txtFax = New NetComponentes.NetMaskEditBox(Me.components)
        Me.txtAdicional = New NetComponentes.NetMaskEditBox(Me.components)
        Me.txtTelefono = New NetComponentes.NetMaskEditBox(Me.components)
        Me.Label22 = New System.Windows.Forms.Label()
        Me.boxEstadoCivil = New NetComponentes.NetComboBox(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDireccion = New NetComponentes.NetTextBox(Me.components)
        Me.txtNombre = New NetComponentes.NetTextBox(Me.components)
        Me.txtConyuge = New NetComponentes.NetTextBox(Me.components)
        Me.txtMadre = New NetComponentes.NetTextBox(Me.components)
        Me.txtPadre = New NetComponentes.NetTextBox(Me.components)
        Me.txtNumeroDocumento = New NetComponentes.NetTextBox(Me.components)
        Me.boxTiposDocumentos = New NetComponentes.NetComboBox(Me.components)
        Me.boxPaises = New NetComponentes.NetComboBox(Me.components)
        Me.timeFechaNacimiento = New NetComponentes.NetDateTimePicker(Me.components)
        Me.txtMail = New NetComponentes.NetTextBox(Me.components)
        Me.txtCodigoPostal = New NetComponentes.NetTextBox(Me.components)
        Me.tbUbicacion = New System.Windows.Forms.TabPage()
        Me.wbrowser = New System.Windows.Forms.WebBrowser()
        Me.tbLaboral = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtObservaciones = New NetComponentes.NetTextBox(Me.components)
        Me.txtNroBeneficiario = New NetComponentes.NetTextBox(Me.components)
        Me.txtRegimen = New NetComponentes.NetTextBox(Me.components)
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.boxTiposResponsables = New NetComponentes.NetComboBox(Me.components)
        Me.Label19 = New System.Windows.Forms.Label()
        Me.boxProfesiones = New NetComponentes.NetComboBox(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtMatriculaProfesional = New NetComponentes.NetTextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtEmpresa = New NetComponentes.NetTextBox(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtEmpresaIngresosBrutos = New NetComponentes.NetTextBox(Me.components)
        Me.boxRelacionesLaborales = New NetComponentes.NetComboBox(Me.components)
        Me.txtEmpresaCuit = New NetComponentes.NetMaskEditBox(Me.components)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tbAdjunto = New System.Windows.Forms.TabPage()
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
        Me.agregar = New System.Windows.Forms.ToolStripButton()
        Me.editar = New System.Windows.Forms.ToolStripButton()
        Me.eliminar = New System.Windows.Forms.ToolStripButton()
        Me.verarchivo = New System.Windows.Forms.ToolStripButton()
        Me.tbExpedientes = New System.Windows.Forms.TabPage()
        Me.devExpedientes = New DevComponents.AdvTree.AdvTree()
        Me.ElementStyle2 = New DevComponents.DotNetBar.ElementStyle()
        Me.Node1 = New DevComponents.AdvTree.Node()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle3 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle4 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle5 = New DevComponents.DotNetBar.ElementStyle()
        Me.bnExpedientes = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.buscarexpediente = New System.Windows.Forms.ToolStripButton()
        Me.dsFormPersonas = New torrotia.dsPersonas()
        Me.NetArchivos = New NetComponentes.NetManejodeArchivos(Me.components)
        Me.btnEtiquetas = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAvery5x2 = New DevComponents.DotNetBar.ButtonItem()
        Me.btnAvery4x2 = New DevComponents.DotNetBar.ButtonItem()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabdatos.SuspendLayout()
        Me.tbPersonal.SuspendLayout()
        CType(Me.timeFechaNacimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbUbicacion.SuspendLayout()
        Me.tbLaboral.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbAdjunto.SuspendLayout()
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
        Me.tbExpedientes.SuspendLayout()
        CType(Me.devExpedientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnExpedientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnExpedientes.SuspendLayout()
        CType(Me.dsFormPersonas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Bar1
        Me.Bar1.Size = New System.Drawing.Size(804, 50)
        'tbBuscar
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        Me.tbBuscar.Size = New System.Drawing.Size(790, 21)
        'btnAgregar
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAgregar.Text = "&Agregar"
        'btnEditar
        Me.btnEditar.Image = CType(resources.GetObject("btnEditar.Image"), System.Drawing.Image)
        Me.btnEditar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEditar.Text = "&Editar"
        'btnDuplicar
        Me.btnDuplicar.Image = CType(resources.GetObject("btnDuplicar.Image"), System.Drawing.Image)
        Me.btnDuplicar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnDuplicar.Text = "&Duplicar"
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
        Me.ImageList.Images.SetKeyName(15, "bullet-white-icon.png")
        Me.ImageList.Images.SetKeyName(16, "medal-gold-3-icon.png")
        Me.ImageList.Images.SetKeyName(17, "attach-icon.png")
        Me.ImageList.Images.SetKeyName(18, "cross-icon.png")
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
        Me.tbResultado.Size = New System.Drawing.Size(790, 434)
        'tbEdicion
        Me.tbEdicion.Controls.Add(Me.tabdatos)
        Me.tbEdicion.Size = New System.Drawing.Size(790, 434)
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
        Me.btnReporte.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnEtiquetas})
        Me.btnReporte.Text = "&Reporte"
        'txtBuscar
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.Inteligente
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(0, 0)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(790, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 4
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.EnX
        'tabdatos
        Me.tabdatos.Controls.Add(Me.tbPersonal)
        Me.tabdatos.Controls.Add(Me.tbUbicacion)
        Me.tabdatos.Controls.Add(Me.tbLaboral)
        Me.tabdatos.Controls.Add(Me.tbAdjunto)
        Me.tabdatos.Controls.Add(Me.tbExpedientes)
        Me.tabdatos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabdatos.Location = New System.Drawing.Point(0, 0)
        Me.tabdatos.Name = "tabdatos"
        Me.tabdatos.SelectedIndex = 0
        Me.tabdatos.Size = New System.Drawing.Size(790, 434)
        Me.tabdatos.TabIndex = 0
        'tbPersonal
        Me.tbPersonal.Controls.Add(Me.Label18)
        Me.tbPersonal.Controls.Add(Me.chekEsCliente)
        Me.tbPersonal.Controls.Add(Me.boxProvincias)
        Me.tbPersonal.Controls.Add(Me.txtLocalidad)
        Me.tbPersonal.Controls.Add(Me.txtCiudad)
        Me.tbPersonal.Controls.Add(Me.Label29)
        Me.tbPersonal.Controls.Add(Me.Label28)
        Me.tbPersonal.Controls.Add(Me.Label27)
        Me.tbPersonal.Controls.Add(Me.Label24)
        Me.tbPersonal.Controls.Add(Me.boxTiposPersonas)
        Me.tbPersonal.Controls.Add(Me.Label23)
        Me.tbPersonal.Controls.Add(Me.boxSexo)
        Me.tbPersonal.Controls.Add(Me.txtFax)
        Me.tbPersonal.Controls.Add(Me.txtAdicional)
        Me.tbPersonal.Controls.Add(Me.txtTelefono)
        Me.tbPersonal.Controls.Add(Me.Label22)
        Me.tbPersonal.Controls.Add(Me.boxEstadoCivil)
        Me.tbPersonal.Controls.Add(Me.Label14)
        Me.tbPersonal.Controls.Add(Me.Label13)
        Me.tbPersonal.Controls.Add(Me.Label12)
        Me.tbPersonal.Controls.Add(Me.Label11)
        Me.tbPersonal.Controls.Add(Me.Label10)
        Me.tbPersonal.Controls.Add(Me.Label9)
        Me.tbPersonal.Controls.Add(Me.Label8)
        Me.tbPersonal.Controls.Add(Me.Label7)
        Me.tbPersonal.Controls.Add(Me.Label6)
        Me.tbPersonal.Controls.Add(Me.Label5)
        Me.tbPersonal.Controls.Add(Me.Label4)
        Me.tbPersonal.Controls.Add(Me.Label3)
        Me.tbPersonal.Controls.Add(Me.Label2)
        Me.tbPersonal.Controls.Add(Me.txtDireccion)
        Me.tbPersonal.Controls.Add(Me.txtNombre)
        Me.tbPersonal.Controls.Add(Me.txtConyuge)
        Me.tbPersonal.Controls.Add(Me.txtMadre)
        Me.tbPersonal.Controls.Add(Me.txtPadre)
        Me.tbPersonal.Controls.Add(Me.txtNumeroDocumento)
        Me.tbPersonal.Controls.Add(Me.boxTiposDocumentos)
        Me.tbPersonal.Controls.Add(Me.boxPaises)
        Me.tbPersonal.Controls.Add(Me.timeFechaNacimiento)
        Me.tbPersonal.Controls.Add(Me.txtMail)
        Me.tbPersonal.Controls.Add(Me.txtCodigoPostal)
        Me.tbPersonal.Location = New System.Drawing.Point(4, 22)
        Me.tbPersonal.Name = "tbPersonal"
        Me.tbPersonal.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPersonal.Size = New System.Drawing.Size(782, 408)
        Me.tbPersonal.TabIndex = 0
        Me.tbPersonal.Text = "Personal"
        Me.tbPersonal.UseVisualStyleBackColor = True
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(420, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 13)
        Me.Label18.TabIndex = 93
        Me.Label18.Text = "Es cliente:"
        'chekEsCliente
        Me.chekEsCliente.AutoSize = True
        Me.chekEsCliente.Location = New System.Drawing.Point(478, 11)
        Me.chekEsCliente.Name = "chekEsCliente"
        Me.chekEsCliente.Size = New System.Drawing.Size(15, 14)
        Me.chekEsCliente.TabIndex = 11
        Me.chekEsCliente.UseVisualStyleBackColor = True
        'boxProvincias
        Me.boxProvincias.BackColor = System.Drawing.SystemColors.Window
        Me.boxProvincias.BackgroundStyle.Class = "TextBoxBorder"
        Me.boxProvincias.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.boxProvincias.ButtonClear.Image = CType(resources.GetObject("boxProvincias.ButtonClear.Image"), System.Drawing.Image)
        Me.boxProvincias.ButtonClear.Visible = True
        Me.boxProvincias.ButtonDropDown.Visible = True
        Me.boxProvincias.Location = New System.Drawing.Point(99, 91)
        Me.boxProvincias.Name = "boxProvincias"
        Me.boxProvincias.Size = New System.Drawing.Size(263, 23)
        Me.boxProvincias.TabIndex = 4
        'txtLocalidad
        Me.txtLocalidad.ArchivoFiltro = Nothing
        Me.txtLocalidad.Border.Class = "TextBoxBorder"
        Me.txtLocalidad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLocalidad.ButtonCustom.Image = CType(resources.GetObject("txtLocalidad.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtLocalidad.ButtonCustom.Visible = True
        Me.txtLocalidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLocalidad.EsRequerido = False
        Me.txtLocalidad.Location = New System.Drawing.Point(99, 145)
        Me.txtLocalidad.MinLength = 0
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(263, 22)
        Me.txtLocalidad.SoloNumeros = False
        Me.txtLocalidad.TabIndex = 6
        Me.txtLocalidad.TablaCampo = "LOCALIDAD"
        Me.txtLocalidad.TablaNombre = "DATOSPERSONALES"
        Me.txtLocalidad.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtLocalidad.UsaMenuContextual = False
        Me.txtLocalidad.ValidarCampoClave = False
        'txtCiudad
        Me.txtCiudad.ArchivoFiltro = Nothing
        Me.txtCiudad.Border.Class = "TextBoxBorder"
        Me.txtCiudad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCiudad.ButtonCustom.Image = CType(resources.GetObject("txtCiudad.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtCiudad.ButtonCustom.Visible = True
        Me.txtCiudad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCiudad.EsRequerido = False
        Me.txtCiudad.Location = New System.Drawing.Point(100, 119)
        Me.txtCiudad.MinLength = 0
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Size = New System.Drawing.Size(262, 22)
        Me.txtCiudad.SoloNumeros = False
        Me.txtCiudad.TabIndex = 5
        Me.txtCiudad.TablaCampo = "CIUDAD"
        Me.txtCiudad.TablaNombre = "DATOSPERSONALES"
        Me.txtCiudad.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtCiudad.UsaMenuContextual = False
        Me.txtCiudad.ValidarCampoClave = False
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(8, 147)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 13)
        Me.Label29.TabIndex = 86
        Me.Label29.Text = "Localidad/Barrio:"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(53, 121)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 13)
        Me.Label28.TabIndex = 85
        Me.Label28.Text = "Ciudad:"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(42, 91)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 13)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = "Provincia:"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(426, 146)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 57
        Me.Label24.Text = "Persona:"
        'boxTiposPersonas
        Me.boxTiposPersonas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposPersonas.EsRequerido = True
        Me.boxTiposPersonas.FormattingEnabled = True
        Me.boxTiposPersonas.Items.AddRange(New Object() {"F", "J"})
        Me.boxTiposPersonas.Location = New System.Drawing.Point(478, 143)
        Me.boxTiposPersonas.ModoBusqueda = False
        Me.boxTiposPersonas.Name = "boxTiposPersonas"
        Me.boxTiposPersonas.Size = New System.Drawing.Size(284, 21)
        Me.boxTiposPersonas.TabIndex = 17
        Me.boxTiposPersonas.TablaCampo = Nothing
        Me.boxTiposPersonas.TablaNombre = Nothing
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(440, 256)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 13)
        Me.Label23.TabIndex = 55
        Me.Label23.Text = "Sexo:"
        'boxSexo
        Me.boxSexo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxSexo.EsRequerido = True
        Me.boxSexo.FormattingEnabled = True
        Me.boxSexo.Items.AddRange(New Object() {"M", "F", "O"})
        Me.boxSexo.Location = New System.Drawing.Point(478, 253)
        Me.boxSexo.ModoBusqueda = False
        Me.boxSexo.Name = "boxSexo"
        Me.boxSexo.Size = New System.Drawing.Size(284, 21)
        Me.boxSexo.TabIndex = 21
        Me.boxSexo.TablaCampo = Nothing
        Me.boxSexo.TablaNombre = Nothing
        'txtFax
        Me.txtFax.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtFax.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFax.ButtonCustom.Image = CType(resources.GetObject("txtFax.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtFax.ButtonCustom.Visible = True
        Me.txtFax.EsRequerido = False
        Me.txtFax.Location = New System.Drawing.Point(99, 229)
        Me.txtFax.MinLength = 0
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(264, 20)
        Me.txtFax.SoloNumeros = False
        Me.txtFax.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.txtFax.TabIndex = 9
        Me.txtFax.TablaCampo = "FAX"
        Me.txtFax.TablaNombre = "DATOSPERSONALES"
        Me.txtFax.Text = ""
        Me.txtFax.TipoBuscador = 0
        'txtAdicional
        Me.txtAdicional.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtAdicional.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAdicional.ButtonCustom.Image = CType(resources.GetObject("txtAdicional.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtAdicional.ButtonCustom.Visible = True
        Me.txtAdicional.EsRequerido = False
        Me.txtAdicional.Location = New System.Drawing.Point(99, 201)
        Me.txtAdicional.MinLength = 0
        Me.txtAdicional.Name = "txtAdicional"
        Me.txtAdicional.Size = New System.Drawing.Size(264, 20)
        Me.txtAdicional.SoloNumeros = False
        Me.txtAdicional.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.txtAdicional.TabIndex = 8
        Me.txtAdicional.TablaCampo = "TELEFONOADICIONAL"
        Me.txtAdicional.TablaNombre = "DATOSPERSONALES"
        Me.txtAdicional.Text = ""
        Me.txtAdicional.TipoBuscador = 0
        'txtTelefono
        Me.txtTelefono.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtTelefono.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTelefono.ButtonCustom.Image = CType(resources.GetObject("txtTelefono.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtTelefono.ButtonCustom.Visible = True
        Me.txtTelefono.EsRequerido = False
        Me.txtTelefono.Location = New System.Drawing.Point(99, 173)
        Me.txtTelefono.MinLength = 0
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(264, 20)
        Me.txtTelefono.SoloNumeros = False
        Me.txtTelefono.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.txtTelefono.TabIndex = 7
        Me.txtTelefono.TablaCampo = "TELEFONO"
        Me.txtTelefono.TablaNombre = "DATOSPERSONALES"
        Me.txtTelefono.Text = ""
        Me.txtTelefono.TipoBuscador = 0
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(408, 63)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 13)
        Me.Label22.TabIndex = 53
        Me.Label22.Text = "Estado civil:"
        'boxEstadoCivil
        Me.boxEstadoCivil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxEstadoCivil.EsRequerido = False
        Me.boxEstadoCivil.FormattingEnabled = True
        Me.boxEstadoCivil.Location = New System.Drawing.Point(478, 60)
        Me.boxEstadoCivil.ModoBusqueda = False
        Me.boxEstadoCivil.Name = "boxEstadoCivil"
        Me.boxEstadoCivil.Size = New System.Drawing.Size(284, 21)
        Me.boxEstadoCivil.TabIndex = 13
        Me.boxEstadoCivil.TablaCampo = Nothing
        Me.boxEstadoCivil.TablaNombre = Nothing
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(422, 227)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 13)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "Conyuge:"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(433, 201)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Madre:"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(434, 174)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "Padre:"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(408, 121)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Documento:"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(400, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 13)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "Nacionalidad:"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(381, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Fecha nacimiento:"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(64, 260)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Mail:"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(66, 231)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Fax:"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(41, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Adicional:"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(42, 175)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Teléfono:"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(34, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Cod. Postal:"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(42, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Dirección:"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(49, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Nombre:"
        'txtDireccion
        Me.txtDireccion.ArchivoFiltro = Nothing
        Me.txtDireccion.Border.Class = "TextBoxBorder"
        Me.txtDireccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDireccion.ButtonCustom.Image = CType(resources.GetObject("txtDireccion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtDireccion.ButtonCustom.Visible = True
        Me.txtDireccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDireccion.EsRequerido = False
        Me.txtDireccion.Location = New System.Drawing.Point(100, 38)
        Me.txtDireccion.MinLength = 0
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(263, 22)
        Me.txtDireccion.SoloNumeros = False
        Me.txtDireccion.TabIndex = 2
        Me.txtDireccion.TablaCampo = "DIRECCION"
        Me.txtDireccion.TablaNombre = "DATOSPERSONALES"
        Me.txtDireccion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtDireccion.UsaMenuContextual = True
        Me.txtDireccion.ValidarCampoClave = False
        'txtNombre
        Me.txtNombre.ArchivoFiltro = Nothing
        Me.txtNombre.BackColor = System.Drawing.Color.White
        Me.txtNombre.Border.Class = "TextBoxBorder"
        Me.txtNombre.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNombre.ButtonCustom.Image = CType(resources.GetObject("txtNombre.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtNombre.ButtonCustom.Visible = True
        Me.txtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre.EsRequerido = True
        Me.txtNombre.Location = New System.Drawing.Point(100, 11)
        Me.txtNombre.MinLength = 0
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(263, 22)
        Me.txtNombre.SoloNumeros = False
        Me.txtNombre.TabIndex = 1
        Me.txtNombre.TablaCampo = "NOMBRE"
        Me.txtNombre.TablaNombre = "DATOSPERSONALES"
        Me.txtNombre.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtNombre.UsaMenuContextual = True
        Me.txtNombre.ValidarCampoClave = False
        'txtConyuge
        Me.txtConyuge.ArchivoFiltro = Nothing
        Me.txtConyuge.Border.Class = "TextBoxBorder"
        Me.txtConyuge.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtConyuge.ButtonCustom.Image = CType(resources.GetObject("txtConyuge.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtConyuge.ButtonCustom.Visible = True
        Me.txtConyuge.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConyuge.EsRequerido = False
        Me.txtConyuge.Location = New System.Drawing.Point(478, 225)
        Me.txtConyuge.MinLength = 0
        Me.txtConyuge.Name = "txtConyuge"
        Me.txtConyuge.Size = New System.Drawing.Size(284, 22)
        Me.txtConyuge.SoloNumeros = False
        Me.txtConyuge.TabIndex = 20
        Me.txtConyuge.TablaCampo = "NOMBRECONYUGE"
        Me.txtConyuge.TablaNombre = "DATOSPERSONALES"
        Me.txtConyuge.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtConyuge.UsaMenuContextual = True
        Me.txtConyuge.ValidarCampoClave = False
        'txtMadre
        Me.txtMadre.ArchivoFiltro = Nothing
        Me.txtMadre.Border.Class = "TextBoxBorder"
        Me.txtMadre.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMadre.ButtonCustom.Image = CType(resources.GetObject("txtMadre.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtMadre.ButtonCustom.Visible = True
        Me.txtMadre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMadre.EsRequerido = False
        Me.txtMadre.Location = New System.Drawing.Point(478, 197)
        Me.txtMadre.MinLength = 0
        Me.txtMadre.Name = "txtMadre"
        Me.txtMadre.Size = New System.Drawing.Size(284, 22)
        Me.txtMadre.SoloNumeros = False
        Me.txtMadre.TabIndex = 19
        Me.txtMadre.TablaCampo = "NOMBREMADRE"
        Me.txtMadre.TablaNombre = "DATOSPERSONALES"
        Me.txtMadre.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtMadre.UsaMenuContextual = True
        Me.txtMadre.ValidarCampoClave = False
        'txtPadre
        Me.txtPadre.ArchivoFiltro = Nothing
        Me.txtPadre.Border.Class = "TextBoxBorder"
        Me.txtPadre.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPadre.ButtonCustom.Image = CType(resources.GetObject("txtPadre.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtPadre.ButtonCustom.Visible = True
        Me.txtPadre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPadre.EsRequerido = False
        Me.txtPadre.Location = New System.Drawing.Point(478, 169)
        Me.txtPadre.MinLength = 0
        Me.txtPadre.Name = "txtPadre"
        Me.txtPadre.Size = New System.Drawing.Size(284, 22)
        Me.txtPadre.SoloNumeros = False
        Me.txtPadre.TabIndex = 18
        Me.txtPadre.TablaCampo = "NOMBREPADRE"
        Me.txtPadre.TablaNombre = "DATOSPERSONALES"
        Me.txtPadre.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtPadre.UsaMenuContextual = True
        Me.txtPadre.ValidarCampoClave = False
        'txtNumeroDocumento
        Me.txtNumeroDocumento.ArchivoFiltro = Nothing
        Me.txtNumeroDocumento.Border.Class = "TextBoxBorder"
        Me.txtNumeroDocumento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNumeroDocumento.ButtonCustom.Image = CType(resources.GetObject("txtNumeroDocumento.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtNumeroDocumento.ButtonCustom.Visible = True
        Me.txtNumeroDocumento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroDocumento.EsRequerido = True
        Me.txtNumeroDocumento.Location = New System.Drawing.Point(646, 115)
        Me.txtNumeroDocumento.MinLength = 0
        Me.txtNumeroDocumento.Name = "txtNumeroDocumento"
        Me.txtNumeroDocumento.ShortcutsEnabled = False
        Me.txtNumeroDocumento.Size = New System.Drawing.Size(116, 22)
        Me.txtNumeroDocumento.SoloNumeros = True
        Me.txtNumeroDocumento.TabIndex = 16
        Me.txtNumeroDocumento.TablaCampo = Nothing
        Me.txtNumeroDocumento.TablaNombre = Nothing
        Me.txtNumeroDocumento.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtNumeroDocumento.UsaMenuContextual = True
        Me.txtNumeroDocumento.ValidarCampoClave = False
        'boxTiposDocumentos
        Me.boxTiposDocumentos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposDocumentos.EsRequerido = True
        Me.boxTiposDocumentos.FormattingEnabled = True
        Me.boxTiposDocumentos.Location = New System.Drawing.Point(478, 116)
        Me.boxTiposDocumentos.ModoBusqueda = False
        Me.boxTiposDocumentos.Name = "boxTiposDocumentos"
        Me.boxTiposDocumentos.Size = New System.Drawing.Size(151, 21)
        Me.boxTiposDocumentos.TabIndex = 15
        Me.boxTiposDocumentos.TablaCampo = Nothing
        Me.boxTiposDocumentos.TablaNombre = Nothing
        'boxPaises
        Me.boxPaises.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPaises.EsRequerido = True
        Me.boxPaises.FormattingEnabled = True
        Me.boxPaises.Location = New System.Drawing.Point(478, 88)
        Me.boxPaises.ModoBusqueda = False
        Me.boxPaises.Name = "boxPaises"
        Me.boxPaises.Size = New System.Drawing.Size(284, 21)
        Me.boxPaises.TabIndex = 14
        Me.boxPaises.TablaCampo = Nothing
        Me.boxPaises.TablaNombre = Nothing
        'timeFechaNacimiento
        Me.timeFechaNacimiento.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.timeFechaNacimiento.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaNacimiento.ButtonCustom.Image = CType(resources.GetObject("timeFechaNacimiento.ButtonCustom.Image"), System.Drawing.Image)
        Me.timeFechaNacimiento.ButtonCustom.Visible = True
        Me.timeFechaNacimiento.ButtonDropDown.Shortcut = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Down), DevComponents.DotNetBar.eShortcut)
        Me.timeFechaNacimiento.ButtonDropDown.Visible = True
        Me.timeFechaNacimiento.EsRequerido = False
        Me.timeFechaNacimiento.Location = New System.Drawing.Point(478, 34)
        Me.timeFechaNacimiento.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.timeFechaNacimiento.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.timeFechaNacimiento.MonthCalendar.BackgroundStyle.Class = ""
        Me.timeFechaNacimiento.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaNacimiento.MonthCalendar.ClearButtonVisible = True
        Me.timeFechaNacimiento.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.timeFechaNacimiento.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFechaNacimiento.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.timeFechaNacimiento.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.timeFechaNacimiento.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.timeFechaNacimiento.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.timeFechaNacimiento.MonthCalendar.CommandsBackgroundStyle.Class = ""
        Me.timeFechaNacimiento.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaNacimiento.MonthCalendar.DisplayMonth = New Date(2013, 8, 1, 0, 0, 0, 0)
        Me.timeFechaNacimiento.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.timeFechaNacimiento.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.timeFechaNacimiento.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.timeFechaNacimiento.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFechaNacimiento.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.timeFechaNacimiento.MonthCalendar.NavigationBackgroundStyle.Class = ""
        Me.timeFechaNacimiento.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaNacimiento.MonthCalendar.TodayButtonVisible = True
        Me.timeFechaNacimiento.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.timeFechaNacimiento.Name = "timeFechaNacimiento"
        Me.timeFechaNacimiento.Size = New System.Drawing.Size(130, 20)
        Me.timeFechaNacimiento.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.timeFechaNacimiento.TabIndex = 12
        Me.timeFechaNacimiento.UsaMenuContextual = False
        'txtMail
        Me.txtMail.ArchivoFiltro = Nothing
        Me.txtMail.Border.Class = "TextBoxBorder"
        Me.txtMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMail.ButtonCustom.Image = CType(resources.GetObject("txtMail.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtMail.ButtonCustom.Visible = True
        Me.txtMail.EsRequerido = False
        Me.txtMail.Location = New System.Drawing.Point(99, 257)
        Me.txtMail.MinLength = 0
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(264, 22)
        Me.txtMail.SoloNumeros = False
        Me.txtMail.TabIndex = 10
        Me.txtMail.TablaCampo = "MAIL"
        Me.txtMail.TablaNombre = "DATOSPERSONALES"
        Me.txtMail.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtMail.UsaMenuContextual = True
        Me.txtMail.ValidarCampoClave = False
        'txtCodigoPostal
        Me.txtCodigoPostal.ArchivoFiltro = Nothing
        Me.txtCodigoPostal.Border.Class = "TextBoxBorder"
        Me.txtCodigoPostal.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCodigoPostal.ButtonCustom.Image = CType(resources.GetObject("txtCodigoPostal.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtCodigoPostal.ButtonCustom.Visible = True
        Me.txtCodigoPostal.EsRequerido = False
        Me.txtCodigoPostal.Location = New System.Drawing.Point(100, 64)
        Me.txtCodigoPostal.MinLength = 0
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(134, 22)
        Me.txtCodigoPostal.SoloNumeros = False
        Me.txtCodigoPostal.TabIndex = 3
        Me.txtCodigoPostal.TablaCampo = "CODIGOPOSTAL"
        Me.txtCodigoPostal.TablaNombre = "DATOSPERSONALES"
        Me.txtCodigoPostal.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtCodigoPostal.UsaMenuContextual = True
        Me.txtCodigoPostal.ValidarCampoClave = False
        'tbUbicacion
        Me.tbUbicacion.Controls.Add(Me.wbrowser)
        Me.tbUbicacion.Location = New System.Drawing.Point(4, 22)
        Me.tbUbicacion.Name = "tbUbicacion"
        Me.tbUbicacion.Size = New System.Drawing.Size(639, 350)
        Me.tbUbicacion.TabIndex = 5
        Me.tbUbicacion.Text = "Ubicación"
        Me.tbUbicacion.UseVisualStyleBackColor = True
        'wbrowser
        Me.wbrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrowser.IsWebBrowserContextMenuEnabled = False
        Me.wbrowser.Location = New System.Drawing.Point(0, 0)
        Me.wbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrowser.Name = "wbrowser"
        Me.wbrowser.Size = New System.Drawing.Size(639, 350)
        Me.wbrowser.TabIndex = 8
        'tbLaboral
        Me.tbLaboral.Controls.Add(Me.GroupBox3)
        Me.tbLaboral.Controls.Add(Me.GroupBox2)
        Me.tbLaboral.Controls.Add(Me.GroupBox1)
        Me.tbLaboral.Location = New System.Drawing.Point(4, 22)
        Me.tbLaboral.Name = "tbLaboral"
        Me.tbLaboral.Padding = New System.Windows.Forms.Padding(3)
        Me.tbLaboral.Size = New System.Drawing.Size(639, 350)
        Me.tbLaboral.TabIndex = 1
        Me.tbLaboral.Text = "Laboral"
        Me.tbLaboral.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.txtObservaciones)
        Me.GroupBox3.Controls.Add(Me.txtNroBeneficiario)
        Me.GroupBox3.Controls.Add(Me.txtRegimen)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 248)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(416, 137)
        Me.GroupBox3.TabIndex = 64
        Me.GroupBox3.TabStop = False
        'txtObservaciones
        Me.txtObservaciones.ArchivoFiltro = Nothing
        Me.txtObservaciones.Border.Class = "TextBoxBorder"
        Me.txtObservaciones.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtObservaciones.ButtonCustom.Image = CType(resources.GetObject("txtObservaciones.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtObservaciones.ButtonCustom.Visible = True
        Me.txtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservaciones.EsRequerido = False
        Me.txtObservaciones.Location = New System.Drawing.Point(113, 70)
        Me.txtObservaciones.MinLength = 0
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(286, 61)
        Me.txtObservaciones.SoloNumeros = False
        Me.txtObservaciones.TabIndex = 28
        Me.txtObservaciones.TablaCampo = "OBSERVACIONES"
        Me.txtObservaciones.TablaNombre = "DATOSLABORALES"
        Me.txtObservaciones.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtObservaciones.UsaMenuContextual = True
        Me.txtObservaciones.ValidarCampoClave = False
        'txtNroBeneficiario
        Me.txtNroBeneficiario.ArchivoFiltro = Nothing
        Me.txtNroBeneficiario.Border.Class = "TextBoxBorder"
        Me.txtNroBeneficiario.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNroBeneficiario.ButtonCustom.Image = CType(resources.GetObject("txtNroBeneficiario.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtNroBeneficiario.ButtonCustom.Visible = True
        Me.txtNroBeneficiario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNroBeneficiario.EsRequerido = False
        Me.txtNroBeneficiario.Location = New System.Drawing.Point(113, 42)
        Me.txtNroBeneficiario.MinLength = 0
        Me.txtNroBeneficiario.Name = "txtNroBeneficiario"
        Me.txtNroBeneficiario.Size = New System.Drawing.Size(286, 22)
        Me.txtNroBeneficiario.SoloNumeros = False
        Me.txtNroBeneficiario.TabIndex = 27
        Me.txtNroBeneficiario.TablaCampo = "NRO_BENEFICIARIO"
        Me.txtNroBeneficiario.TablaNombre = "DATOSLABORALES"
        Me.txtNroBeneficiario.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtNroBeneficiario.UsaMenuContextual = True
        Me.txtNroBeneficiario.ValidarCampoClave = False
        'txtRegimen
        Me.txtRegimen.ArchivoFiltro = Nothing
        Me.txtRegimen.Border.Class = "TextBoxBorder"
        Me.txtRegimen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRegimen.ButtonCustom.Image = CType(resources.GetObject("txtRegimen.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtRegimen.ButtonCustom.Visible = True
        Me.txtRegimen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRegimen.EsRequerido = False
        Me.txtRegimen.Location = New System.Drawing.Point(113, 14)
        Me.txtRegimen.MinLength = 0
        Me.txtRegimen.Name = "txtRegimen"
        Me.txtRegimen.Size = New System.Drawing.Size(286, 22)
        Me.txtRegimen.SoloNumeros = False
        Me.txtRegimen.TabIndex = 26
        Me.txtRegimen.TablaCampo = "REGIMEN"
        Me.txtRegimen.TablaNombre = "DATOSLABORALES"
        Me.txtRegimen.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtRegimen.UsaMenuContextual = True
        Me.txtRegimen.ValidarCampoClave = False
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(27, 67)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(81, 13)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Observaciones:"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(27, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "N° Bebeficiario:"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(56, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Régimen:"
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.boxTiposResponsables)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.boxProfesiones)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtMatriculaProfesional)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(417, 106)
        Me.GroupBox2.TabIndex = 63
        Me.GroupBox2.TabStop = False
        'boxTiposResponsables
        Me.boxTiposResponsables.BackColor = System.Drawing.Color.White
        Me.boxTiposResponsables.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposResponsables.EsRequerido = True
        Me.boxTiposResponsables.FormattingEnabled = True
        Me.boxTiposResponsables.Location = New System.Drawing.Point(113, 74)
        Me.boxTiposResponsables.ModoBusqueda = False
        Me.boxTiposResponsables.Name = "boxTiposResponsables"
        Me.boxTiposResponsables.Size = New System.Drawing.Size(286, 21)
        Me.boxTiposResponsables.TabIndex = 62
        Me.boxTiposResponsables.TablaCampo = Nothing
        Me.boxTiposResponsables.TablaNombre = Nothing
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(40, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 13)
        Me.Label19.TabIndex = 63
        Me.Label19.Text = "Responsable:"
        'boxProfesiones
        Me.boxProfesiones.BackColor = System.Drawing.Color.White
        Me.boxProfesiones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxProfesiones.EsRequerido = False
        Me.boxProfesiones.FormattingEnabled = True
        Me.boxProfesiones.Location = New System.Drawing.Point(115, 19)
        Me.boxProfesiones.ModoBusqueda = False
        Me.boxProfesiones.Name = "boxProfesiones"
        Me.boxProfesiones.Size = New System.Drawing.Size(286, 21)
        Me.boxProfesiones.TabIndex = 22
        Me.boxProfesiones.TablaCampo = Nothing
        Me.boxProfesiones.TablaNombre = Nothing
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(60, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "Profesión:"
        'txtMatriculaProfesional
        Me.txtMatriculaProfesional.ArchivoFiltro = Nothing
        Me.txtMatriculaProfesional.Border.Class = "TextBoxBorder"
        Me.txtMatriculaProfesional.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMatriculaProfesional.ButtonCustom.Image = CType(resources.GetObject("txtMatriculaProfesional.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtMatriculaProfesional.ButtonCustom.Visible = True
        Me.txtMatriculaProfesional.EsRequerido = False
        Me.txtMatriculaProfesional.Location = New System.Drawing.Point(114, 46)
        Me.txtMatriculaProfesional.MinLength = 0
        Me.txtMatriculaProfesional.Name = "txtMatriculaProfesional"
        Me.txtMatriculaProfesional.Size = New System.Drawing.Size(285, 22)
        Me.txtMatriculaProfesional.SoloNumeros = False
        Me.txtMatriculaProfesional.TabIndex = 24
        Me.txtMatriculaProfesional.TablaCampo = "MATRICULA_PROFESIONAL"
        Me.txtMatriculaProfesional.TablaNombre = "DATOSLABORALES"
        Me.txtMatriculaProfesional.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtMatriculaProfesional.UsaMenuContextual = False
        Me.txtMatriculaProfesional.ValidarCampoClave = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 13)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Mátricula profesional:"
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.txtEmpresa)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtEmpresaIngresosBrutos)
        Me.GroupBox1.Controls.Add(Me.boxRelacionesLaborales)
        Me.GroupBox1.Controls.Add(Me.txtEmpresaCuit)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 111)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 135)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        'txtEmpresa
        Me.txtEmpresa.ArchivoFiltro = Nothing
        Me.txtEmpresa.Border.Class = "TextBoxBorder"
        Me.txtEmpresa.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtEmpresa.ButtonCustom.Image = CType(resources.GetObject("txtEmpresa.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtEmpresa.ButtonCustom.Visible = True
        Me.txtEmpresa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmpresa.EsRequerido = False
        Me.txtEmpresa.Location = New System.Drawing.Point(114, 46)
        Me.txtEmpresa.MinLength = 0
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New System.Drawing.Size(286, 22)
        Me.txtEmpresa.SoloNumeros = False
        Me.txtEmpresa.TabIndex = 25
        Me.txtEmpresa.TablaCampo = "EMPRESA"
        Me.txtEmpresa.TablaNombre = "DATOSLABORALES"
        Me.txtEmpresa.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtEmpresa.UsaMenuContextual = True
        Me.txtEmpresa.ValidarCampoClave = False
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(61, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 13)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "Empresa:"
        'txtEmpresaIngresosBrutos
        Me.txtEmpresaIngresosBrutos.ArchivoFiltro = Nothing
        Me.txtEmpresaIngresosBrutos.Border.Class = "TextBoxBorder"
        Me.txtEmpresaIngresosBrutos.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtEmpresaIngresosBrutos.ButtonCustom.Image = CType(resources.GetObject("txtEmpresaIngresosBrutos.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtEmpresaIngresosBrutos.ButtonCustom.Visible = True
        Me.txtEmpresaIngresosBrutos.EsRequerido = False
        Me.txtEmpresaIngresosBrutos.Location = New System.Drawing.Point(114, 102)
        Me.txtEmpresaIngresosBrutos.MinLength = 0
        Me.txtEmpresaIngresosBrutos.Name = "txtEmpresaIngresosBrutos"
        Me.txtEmpresaIngresosBrutos.Size = New System.Drawing.Size(286, 22)
        Me.txtEmpresaIngresosBrutos.SoloNumeros = False
        Me.txtEmpresaIngresosBrutos.TabIndex = 27
        Me.txtEmpresaIngresosBrutos.TablaCampo = "INGRESOSBRUTOS"
        Me.txtEmpresaIngresosBrutos.TablaNombre = "DATOSLABORALES"
        Me.txtEmpresaIngresosBrutos.TipoBuscador = NetComponentes.NetTextBox.Identificador.Inteligente
        Me.txtEmpresaIngresosBrutos.UsaMenuContextual = False
        Me.txtEmpresaIngresosBrutos.ValidarCampoClave = False
        'boxRelacionesLaborales
        Me.boxRelacionesLaborales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxRelacionesLaborales.EsRequerido = False
        Me.boxRelacionesLaborales.FormattingEnabled = True
        Me.boxRelacionesLaborales.Location = New System.Drawing.Point(114, 19)
        Me.boxRelacionesLaborales.ModoBusqueda = False
        Me.boxRelacionesLaborales.Name = "boxRelacionesLaborales"
        Me.boxRelacionesLaborales.Size = New System.Drawing.Size(286, 21)
        Me.boxRelacionesLaborales.TabIndex = 23
        Me.boxRelacionesLaborales.TablaCampo = Nothing
        Me.boxRelacionesLaborales.TablaNombre = Nothing
        'txtEmpresaCuit
        Me.txtEmpresaCuit.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtEmpresaCuit.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtEmpresaCuit.ButtonCustom.Image = CType(resources.GetObject("txtEmpresaCuit.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtEmpresaCuit.ButtonCustom.Visible = True
        Me.txtEmpresaCuit.EsRequerido = False
        Me.txtEmpresaCuit.Location = New System.Drawing.Point(114, 74)
        Me.txtEmpresaCuit.MinLength = 0
        Me.txtEmpresaCuit.Name = "txtEmpresaCuit"
        Me.txtEmpresaCuit.ShortcutsEnabled = False
        Me.txtEmpresaCuit.Size = New System.Drawing.Size(286, 20)
        Me.txtEmpresaCuit.SoloNumeros = True
        Me.txtEmpresaCuit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.txtEmpresaCuit.TabIndex = 26
        Me.txtEmpresaCuit.TablaCampo = Nothing
        Me.txtEmpresaCuit.TablaNombre = Nothing
        Me.txtEmpresaCuit.Text = ""
        Me.txtEmpresaCuit.TipoBuscador = 0
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(27, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 13)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "Relación laboral:"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(56, 77)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 13)
        Me.Label20.TabIndex = 58
        Me.Label20.Text = "Cuil / Cuit:"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(30, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 13)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "Ingresos Brutos:"
        'tbAdjunto
        Me.tbAdjunto.Controls.Add(Me.tabAdjuntos)
        Me.tbAdjunto.Location = New System.Drawing.Point(4, 22)
        Me.tbAdjunto.Name = "tbAdjunto"
        Me.tbAdjunto.Size = New System.Drawing.Size(639, 350)
        Me.tbAdjunto.TabIndex = 2
        Me.tbAdjunto.Text = "Adjunto"
        Me.tbAdjunto.UseVisualStyleBackColor = True
        'tabAdjuntos
        Me.tabAdjuntos.Controls.Add(Me.tbAdjuntos_2)
        Me.tabAdjuntos.Controls.Add(Me.tbAdjuntos_1)
        Me.tabAdjuntos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAdjuntos.Location = New System.Drawing.Point(0, 0)
        Me.tabAdjuntos.Name = "tabAdjuntos"
        Me.tabAdjuntos.SelectedIndex = 0
        Me.tabAdjuntos.Size = New System.Drawing.Size(639, 350)
        Me.tabAdjuntos.TabIndex = 29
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
        Me.dgAdjuntosBlob.TabIndex = 14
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
        Me.bnAdjuntosBlob.TabIndex = 13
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
        Me.Panel1.TabIndex = 12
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
        Me.tbAdjuntos_1.Text = "Archivos fisicos"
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
        Me.dgAdjuntos.MultiSelect = False
        Me.dgAdjuntos.Name = "dgAdjuntos"
        Me.dgAdjuntos.ReadOnly = True
        Me.dgAdjuntos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgAdjuntos.Size = New System.Drawing.Size(625, 293)
        Me.dgAdjuntos.TabIndex = 29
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
        Me.bnAdjuntos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregar, Me.editar, Me.eliminar, Me.verarchivo})
        Me.bnAdjuntos.Location = New System.Drawing.Point(3, 3)
        Me.bnAdjuntos.MoveFirstItem = Nothing
        Me.bnAdjuntos.MoveLastItem = Nothing
        Me.bnAdjuntos.MoveNextItem = Nothing
        Me.bnAdjuntos.MovePreviousItem = Nothing
        Me.bnAdjuntos.Name = "bnAdjuntos"
        Me.bnAdjuntos.PositionItem = Nothing
        Me.bnAdjuntos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnAdjuntos.Size = New System.Drawing.Size(625, 25)
        Me.bnAdjuntos.TabIndex = 4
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
        'verarchivo
        Me.verarchivo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.verarchivo.Image = CType(resources.GetObject("verarchivo.Image"), System.Drawing.Image)
        Me.verarchivo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.verarchivo.Name = "verarchivo"
        Me.verarchivo.Size = New System.Drawing.Size(23, 22)
        Me.verarchivo.Text = "Ver archivo"
        'tbExpedientes
        Me.tbExpedientes.Controls.Add(Me.devExpedientes)
        Me.tbExpedientes.Controls.Add(Me.bnExpedientes)
        Me.tbExpedientes.Location = New System.Drawing.Point(4, 22)
        Me.tbExpedientes.Name = "tbExpedientes"
        Me.tbExpedientes.Padding = New System.Windows.Forms.Padding(3)
        Me.tbExpedientes.Size = New System.Drawing.Size(639, 350)
        Me.tbExpedientes.TabIndex = 4
        Me.tbExpedientes.Text = "Expedientes"
        Me.tbExpedientes.UseVisualStyleBackColor = True
        'devExpedientes
        Me.devExpedientes.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.devExpedientes.AllowDrop = True
        Me.devExpedientes.BackColor = System.Drawing.SystemColors.Window
        Me.devExpedientes.BackgroundStyle.Class = "TreeBorderKey"
        Me.devExpedientes.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.devExpedientes.ColumnsBackgroundStyle = Me.ElementStyle2
        Me.devExpedientes.ColumnsVisible = False
        Me.devExpedientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.devExpedientes.Location = New System.Drawing.Point(3, 28)
        Me.devExpedientes.Name = "devExpedientes"
        Me.devExpedientes.Nodes.AddRange(New DevComponents.AdvTree.Node() {Me.Node1})
        Me.devExpedientes.NodesConnector = Me.NodeConnector1
        Me.devExpedientes.NodeStyle = Me.ElementStyle1
        Me.devExpedientes.PathSeparator = ";"
        Me.devExpedientes.SelectionBoxStyle = DevComponents.AdvTree.eSelectionStyle.FullRowSelect
        Me.devExpedientes.Size = New System.Drawing.Size(633, 319)
        Me.devExpedientes.Styles.Add(Me.ElementStyle1)
        Me.devExpedientes.Styles.Add(Me.ElementStyle2)
        Me.devExpedientes.Styles.Add(Me.ElementStyle3)
        Me.devExpedientes.Styles.Add(Me.ElementStyle4)
        Me.devExpedientes.Styles.Add(Me.ElementStyle5)
        Me.devExpedientes.TabIndex = 29
        'ElementStyle2
        Me.ElementStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.ElementStyle2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.ElementStyle2.BackColorGradientAngle = 90
        Me.ElementStyle2.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderBottomWidth = 1
        Me.ElementStyle2.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle2.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderLeftWidth = 1
        Me.ElementStyle2.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderRightWidth = 1
        Me.ElementStyle2.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderTopWidth = 1
        Me.ElementStyle2.Class = ""
        Me.ElementStyle2.CornerDiameter = 4
        Me.ElementStyle2.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle2.Description = "Blue"
        Me.ElementStyle2.Name = "ElementStyle2"
        Me.ElementStyle2.PaddingBottom = 1
        Me.ElementStyle2.PaddingLeft = 1
        Me.ElementStyle2.PaddingRight = 1
        Me.ElementStyle2.PaddingTop = 1
        Me.ElementStyle2.TextColor = System.Drawing.Color.Black
        'Node1
        Me.Node1.Expanded = True
        Me.Node1.Name = "Node1"
        Me.Node1.Text = "Node1"
        'NodeConnector1
        Me.NodeConnector1.LineColor = System.Drawing.SystemColors.ControlText
        'ElementStyle1
        Me.ElementStyle1.Class = ""
        Me.ElementStyle1.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle1.Name = "ElementStyle1"
        Me.ElementStyle1.TextColor = System.Drawing.SystemColors.ControlText
        'ElementStyle3
        Me.ElementStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.ElementStyle3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.ElementStyle3.BackColorGradientAngle = 90
        Me.ElementStyle3.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle3.BorderBottomWidth = 1
        Me.ElementStyle3.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle3.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle3.BorderLeftWidth = 1
        Me.ElementStyle3.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle3.BorderRightWidth = 1
        Me.ElementStyle3.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle3.BorderTopWidth = 1
        Me.ElementStyle3.Class = ""
        Me.ElementStyle3.CornerDiameter = 4
        Me.ElementStyle3.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle3.Description = "Lemon"
        Me.ElementStyle3.Name = "ElementStyle3"
        Me.ElementStyle3.PaddingBottom = 1
        Me.ElementStyle3.PaddingLeft = 1
        Me.ElementStyle3.PaddingRight = 1
        Me.ElementStyle3.PaddingTop = 1
        Me.ElementStyle3.TextColor = System.Drawing.Color.Black
        'ElementStyle4
        Me.ElementStyle4.BackColor = System.Drawing.Color.White
        Me.ElementStyle4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ElementStyle4.BackColorGradientAngle = 90
        Me.ElementStyle4.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle4.BorderBottomWidth = 1
        Me.ElementStyle4.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle4.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle4.BorderLeftWidth = 1
        Me.ElementStyle4.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle4.BorderRightWidth = 1
        Me.ElementStyle4.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle4.BorderTopWidth = 1
        Me.ElementStyle4.Class = ""
        Me.ElementStyle4.CornerDiameter = 4
        Me.ElementStyle4.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle4.Description = "Gray"
        Me.ElementStyle4.Name = "ElementStyle4"
        Me.ElementStyle4.PaddingBottom = 1
        Me.ElementStyle4.PaddingLeft = 1
        Me.ElementStyle4.PaddingRight = 1
        Me.ElementStyle4.PaddingTop = 1
        Me.ElementStyle4.TextColor = System.Drawing.Color.Black
        'ElementStyle5
        Me.ElementStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.ElementStyle5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ElementStyle5.BackColorGradientAngle = 90
        Me.ElementStyle5.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle5.BorderBottomWidth = 1
        Me.ElementStyle5.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle5.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle5.BorderLeftWidth = 1
        Me.ElementStyle5.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle5.BorderRightWidth = 1
        Me.ElementStyle5.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle5.BorderTopWidth = 1
        Me.ElementStyle5.Class = ""
        Me.ElementStyle5.CornerDiameter = 4
        Me.ElementStyle5.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle5.Description = "Silver"
        Me.ElementStyle5.Name = "ElementStyle5"
        Me.ElementStyle5.PaddingBottom = 1
        Me.ElementStyle5.PaddingLeft = 1
        Me.ElementStyle5.PaddingRight = 1
        Me.ElementStyle5.PaddingTop = 1
        Me.ElementStyle5.TextColor = System.Drawing.Color.Black
        'bnExpedientes
        Me.bnExpedientes.AddNewItem = Nothing
        Me.bnExpedientes.CountItem = Nothing
        Me.bnExpedientes.DeleteItem = Nothing
        Me.bnExpedientes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.buscarexpediente})
        Me.bnExpedientes.Location = New System.Drawing.Point(3, 3)
        Me.bnExpedientes.MoveFirstItem = Nothing
        Me.bnExpedientes.MoveLastItem = Nothing
        Me.bnExpedientes.MoveNextItem = Nothing
        Me.bnExpedientes.MovePreviousItem = Nothing
        Me.bnExpedientes.Name = "bnExpedientes"
        Me.bnExpedientes.PositionItem = Nothing
        Me.bnExpedientes.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnExpedientes.Size = New System.Drawing.Size(633, 25)
        Me.bnExpedientes.Stretch = True
        Me.bnExpedientes.TabIndex = 14
        'buscarexpediente
        Me.buscarexpediente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.buscarexpediente.Image = CType(resources.GetObject("buscarexpediente.Image"), System.Drawing.Image)
        Me.buscarexpediente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.buscarexpediente.Name = "buscarexpediente"
        Me.buscarexpediente.Size = New System.Drawing.Size(23, 22)
        Me.buscarexpediente.Text = "Buscar Expediente"
        'dsFormPersonas
        Me.dsFormPersonas.DataSetName = "dsPersonas"
        Me.dsFormPersonas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'frmPersonas
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 591)
        Me.Name = "frmPersonas"
        Me.Text = "frmPersonas"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabdatos.ResumeLayout(False)
        Me.tbPersonal.ResumeLayout(False)
        Me.tbPersonal.PerformLayout()
        CType(Me.timeFechaNacimiento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbUbicacion.ResumeLayout(False)
        Me.tbLaboral.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbAdjunto.ResumeLayout(False)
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
        Me.tbExpedientes.ResumeLayout(False)
        Me.tbExpedientes.PerformLayout()
        CType(Me.devExpedientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnExpedientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnExpedientes.ResumeLayout(False)
        Me.bnExpedientes.PerformLayout()
        CType(Me.dsFormPersonas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
