<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpedientesActuaciones
    Inherits torrotia.frmVALVONIABase

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpedientesActuaciones))
        Me.tabEdicion = New System.Windows.Forms.TabControl()
        Me.tb1 = New System.Windows.Forms.TabPage()
        Me.boxfTiposActividades = New NetComponentes.NetComboForm(Me.components)
        Me.panelAdjuntoFisico = New System.Windows.Forms.GroupBox()
        Me.txtPathArchivo = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.btnCrearDocumento = New NetComponentes.NetButton(Me.components)
        Me.panelAdjuntoBlob = New System.Windows.Forms.GroupBox()
        Me.btnVerAdjuntoBlob = New NetComponentes.NetButton(Me.components)
        Me.txtArchivoBlob = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblAdvertencia = New System.Windows.Forms.Label()
        Me.chekMarSeleccionado = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chekAgendar = New System.Windows.Forms.CheckBox()
        Me.can_diasvence = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.timeFechaVence = New NetComponentes.NetDateTimePicker(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.timeFecha = New NetComponentes.NetDateTimePicker(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFojas = New NetComponentes.NetTextBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtResolucion = New NetComponentes.NetTextBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtObservaciones = New NetComponentes.NetTextBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.boxInstancias = New NetComponentes.NetComboBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.boxTiposExpedientes = New NetComponentes.NetComboBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tb2 = New System.Windows.Forms.TabPage()
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.GuardarArchivo = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEdicion.SuspendLayout()
        Me.tb1.SuspendLayout()
        CType(Me.boxfTiposActividades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelAdjuntoFisico.SuspendLayout()
        CType(Me.txtPathArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelAdjuntoBlob.SuspendLayout()
        CType(Me.txtArchivoBlob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.can_diasvence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timeFechaVence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timeFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSalir
        '
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSalir.Location = New System.Drawing.Point(200, 0)
        Me.btnSalir.Text = "&Salir"
        '
        'btnSoporte
        '
        Me.btnSoporte.Image = CType(resources.GetObject("btnSoporte.Image"), System.Drawing.Image)
        Me.btnSoporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSoporte.Location = New System.Drawing.Point(150, 0)
        Me.btnSoporte.Text = "&Soporte"
        '
        'btnAyuda
        '
        Me.btnAyuda.Image = CType(resources.GetObject("btnAyuda.Image"), System.Drawing.Image)
        Me.btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAyuda.Location = New System.Drawing.Point(100, 0)
        Me.btnAyuda.Text = "&Ayuda"
        '
        'btnCancelar
        '
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCancelar.Text = "&Cancelar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Enabled = True
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnGuardar.Text = "&Guardar"
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(663, 50)
        '
        'ImageList
        '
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
        '
        'tabFicha2
        '
        Me.tabFicha2.Size = New System.Drawing.Size(582, 429)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.tabEdicion)
        Me.tabGeneral.Size = New System.Drawing.Size(649, 560)
        '
        'tabEdicion
        '
        Me.tabEdicion.Controls.Add(Me.tb1)
        Me.tabEdicion.Controls.Add(Me.tb2)
        Me.tabEdicion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabEdicion.Location = New System.Drawing.Point(3, 3)
        Me.tabEdicion.Name = "tabEdicion"
        Me.tabEdicion.SelectedIndex = 0
        Me.tabEdicion.Size = New System.Drawing.Size(643, 554)
        Me.tabEdicion.TabIndex = 0
        '
        'tb1
        '
        Me.tb1.Controls.Add(Me.boxfTiposActividades)
        Me.tb1.Controls.Add(Me.panelAdjuntoFisico)
        Me.tb1.Controls.Add(Me.panelAdjuntoBlob)
        Me.tb1.Controls.Add(Me.chekMarSeleccionado)
        Me.tb1.Controls.Add(Me.Label14)
        Me.tb1.Controls.Add(Me.Label12)
        Me.tb1.Controls.Add(Me.chekAgendar)
        Me.tb1.Controls.Add(Me.can_diasvence)
        Me.tb1.Controls.Add(Me.Label11)
        Me.tb1.Controls.Add(Me.Label10)
        Me.tb1.Controls.Add(Me.timeFechaVence)
        Me.tb1.Controls.Add(Me.Label9)
        Me.tb1.Controls.Add(Me.timeFecha)
        Me.tb1.Controls.Add(Me.Label8)
        Me.tb1.Controls.Add(Me.txtFojas)
        Me.tb1.Controls.Add(Me.Label7)
        Me.tb1.Controls.Add(Me.txtResolucion)
        Me.tb1.Controls.Add(Me.Label6)
        Me.tb1.Controls.Add(Me.txtObservaciones)
        Me.tb1.Controls.Add(Me.Label5)
        Me.tb1.Controls.Add(Me.txtDescripcion)
        Me.tb1.Controls.Add(Me.Label2)
        Me.tb1.Controls.Add(Me.boxInstancias)
        Me.tb1.Controls.Add(Me.Label3)
        Me.tb1.Controls.Add(Me.boxTiposExpedientes)
        Me.tb1.Controls.Add(Me.Label1)
        Me.tb1.Location = New System.Drawing.Point(4, 22)
        Me.tb1.Name = "tb1"
        Me.tb1.Padding = New System.Windows.Forms.Padding(3)
        Me.tb1.Size = New System.Drawing.Size(635, 528)
        Me.tb1.TabIndex = 0
        Me.tb1.Text = "Datos"
        Me.tb1.UseVisualStyleBackColor = True
        '
        'boxfTiposActividades
        '
        Me.boxfTiposActividades.CampoAdicional = "cpcc¦titulo¦subtitulo"
        Me.boxfTiposActividades.DataTableMember = Nothing
        Me.boxfTiposActividades.EsRequerido = True
        Me.boxfTiposActividades.Location = New System.Drawing.Point(85, 63)
        Me.boxfTiposActividades.Name = "boxfTiposActividades"
        Me.boxfTiposActividades.Size = New System.Drawing.Size(511, 51)
        Me.boxfTiposActividades.TabIndex = 94
        Me.boxfTiposActividades.TabStop = False
        Me.boxfTiposActividades.TituloCampoAdicional = "CPCC¦Titulo¦Subtitulo"
        Me.boxfTiposActividades.TituloDisplayMember = "Descripción"
        Me.boxfTiposActividades.TituloValueMember = "ID"
        '
        'panelAdjuntoFisico
        '
        Me.panelAdjuntoFisico.Controls.Add(Me.txtPathArchivo)
        Me.panelAdjuntoFisico.Controls.Add(Me.btnCrearDocumento)
        Me.panelAdjuntoFisico.Location = New System.Drawing.Point(15, 379)
        Me.panelAdjuntoFisico.Name = "panelAdjuntoFisico"
        Me.panelAdjuntoFisico.Size = New System.Drawing.Size(581, 51)
        Me.panelAdjuntoFisico.TabIndex = 93
        Me.panelAdjuntoFisico.TabStop = False
        Me.panelAdjuntoFisico.Text = "Archivo físico"
        '
        'txtPathArchivo
        '
        Me.txtPathArchivo.ArchivoFiltro = Nothing
        Me.txtPathArchivo.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.SinUso
        Me.txtPathArchivo.EsRequerido = False
        Me.txtPathArchivo.Location = New System.Drawing.Point(13, 20)
        Me.txtPathArchivo.Name = "txtPathArchivo"
        Me.txtPathArchivo.Size = New System.Drawing.Size(533, 20)
        Me.txtPathArchivo.SoloMayusculas = False
        Me.txtPathArchivo.SoloNumeros = False
        Me.txtPathArchivo.TabIndex = 80
        Me.txtPathArchivo.TablaCampo = "PATH_ARCHIVO"
        Me.txtPathArchivo.TablaNombre = "EXPEDIENTESACTUACIONES"
        Me.txtPathArchivo.TabStop = False
        Me.txtPathArchivo.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.SinUso
        '
        'btnCrearDocumento
        '
        Me.btnCrearDocumento.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCrearDocumento.Bloqueado = False
        Me.btnCrearDocumento.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCrearDocumento.Image = CType(resources.GetObject("btnCrearDocumento.Image"), System.Drawing.Image)
        Me.btnCrearDocumento.Location = New System.Drawing.Point(545, 20)
        Me.btnCrearDocumento.Name = "btnCrearDocumento"
        Me.btnCrearDocumento.PermisoIdentificador = NetComponentes.NetButton.Identificador.SinUso
        Me.btnCrearDocumento.ProcesoNombre = "btnCrearDocumento"
        Me.btnCrearDocumento.Size = New System.Drawing.Size(28, 20)
        Me.btnCrearDocumento.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnCrearDocumento.TabIndex = 81
        Me.btnCrearDocumento.TeclaAbreviada = Nothing
        '
        'panelAdjuntoBlob
        '
        Me.panelAdjuntoBlob.Controls.Add(Me.btnVerAdjuntoBlob)
        Me.panelAdjuntoBlob.Controls.Add(Me.txtArchivoBlob)
        Me.panelAdjuntoBlob.Controls.Add(Me.Panel1)
        Me.panelAdjuntoBlob.Location = New System.Drawing.Point(15, 289)
        Me.panelAdjuntoBlob.Name = "panelAdjuntoBlob"
        Me.panelAdjuntoBlob.Size = New System.Drawing.Size(580, 83)
        Me.panelAdjuntoBlob.TabIndex = 92
        Me.panelAdjuntoBlob.TabStop = False
        Me.panelAdjuntoBlob.Text = "Archivo en la base"
        '
        'btnVerAdjuntoBlob
        '
        Me.btnVerAdjuntoBlob.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnVerAdjuntoBlob.Bloqueado = False
        Me.btnVerAdjuntoBlob.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnVerAdjuntoBlob.Enabled = False
        Me.btnVerAdjuntoBlob.Image = CType(resources.GetObject("btnVerAdjuntoBlob.Image"), System.Drawing.Image)
        Me.btnVerAdjuntoBlob.Location = New System.Drawing.Point(546, 49)
        Me.btnVerAdjuntoBlob.Name = "btnVerAdjuntoBlob"
        Me.btnVerAdjuntoBlob.PermisoIdentificador = NetComponentes.NetButton.Identificador.SinUso
        Me.btnVerAdjuntoBlob.ProcesoNombre = "btnVerAdjuntoBlob"
        Me.btnVerAdjuntoBlob.Size = New System.Drawing.Size(28, 20)
        Me.btnVerAdjuntoBlob.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.btnVerAdjuntoBlob.TabIndex = 98
        Me.btnVerAdjuntoBlob.TeclaAbreviada = Nothing
        '
        'txtArchivoBlob
        '
        Me.txtArchivoBlob.ArchivoFiltro = resources.GetString("txtArchivoBlob.ArchivoFiltro")
        Me.txtArchivoBlob.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.SinUso
        Me.txtArchivoBlob.EsRequerido = False
        Me.txtArchivoBlob.Location = New System.Drawing.Point(13, 49)
        Me.txtArchivoBlob.Name = "txtArchivoBlob"
        Me.txtArchivoBlob.Size = New System.Drawing.Size(534, 20)
        Me.txtArchivoBlob.SoloMayusculas = False
        Me.txtArchivoBlob.SoloNumeros = False
        Me.txtArchivoBlob.TabIndex = 97
        Me.txtArchivoBlob.TablaCampo = Nothing
        Me.txtArchivoBlob.TablaNombre = Nothing
        Me.txtArchivoBlob.TabStop = False
        Me.txtArchivoBlob.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.SinUso
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblAdvertencia)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(574, 27)
        Me.Panel1.TabIndex = 95
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'lblAdvertencia
        '
        Me.lblAdvertencia.AutoSize = True
        Me.lblAdvertencia.Location = New System.Drawing.Point(33, 9)
        Me.lblAdvertencia.Name = "lblAdvertencia"
        Me.lblAdvertencia.Size = New System.Drawing.Size(193, 13)
        Me.lblAdvertencia.TabIndex = 5
        Me.lblAdvertencia.Text = "El archivo no puede superar los 10 MB."
        '
        'chekMarSeleccionado
        '
        Me.chekMarSeleccionado.AutoSize = True
        Me.chekMarSeleccionado.Location = New System.Drawing.Point(504, 120)
        Me.chekMarSeleccionado.Name = "chekMarSeleccionado"
        Me.chekMarSeleccionado.Size = New System.Drawing.Size(15, 14)
        Me.chekMarSeleccionado.TabIndex = 91
        Me.chekMarSeleccionado.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(436, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 13)
        Me.Label14.TabIndex = 90
        Me.Label14.Text = "Seguimiento:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(529, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 88
        Me.Label12.Text = "Agendar:"
        '
        'chekAgendar
        '
        Me.chekAgendar.AutoSize = True
        Me.chekAgendar.Location = New System.Drawing.Point(580, 120)
        Me.chekAgendar.Name = "chekAgendar"
        Me.chekAgendar.Size = New System.Drawing.Size(15, 14)
        Me.chekAgendar.TabIndex = 87
        Me.chekAgendar.UseVisualStyleBackColor = True
        '
        'can_diasvence
        '
        Me.can_diasvence.Enabled = False
        Me.can_diasvence.Location = New System.Drawing.Point(85, 120)
        Me.can_diasvence.Name = "can_diasvence"
        Me.can_diasvence.Size = New System.Drawing.Size(130, 20)
        Me.can_diasvence.TabIndex = 86
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 122)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = "Días Vence:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(387, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 83
        Me.Label10.Text = "Vencimiento:"
        '
        'timeFechaVence
        '
        '
        '
        '
        Me.timeFechaVence.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.timeFechaVence.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.timeFechaVence.ButtonCustom.Image = CType(resources.GetObject("timeFechaVence.ButtonCustom.Image"), System.Drawing.Image)
        Me.timeFechaVence.ButtonCustom.Visible = True
        Me.timeFechaVence.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.timeFechaVence.ButtonDropDown.Visible = True
        Me.timeFechaVence.EsRequerido = False
        Me.timeFechaVence.Location = New System.Drawing.Point(458, 148)
        '
        '
        '
        Me.timeFechaVence.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.timeFechaVence.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.timeFechaVence.MonthCalendar.BackgroundStyle.Class = ""
        Me.timeFechaVence.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaVence.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.timeFechaVence.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.timeFechaVence.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFechaVence.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.timeFechaVence.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.timeFechaVence.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.timeFechaVence.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.timeFechaVence.MonthCalendar.CommandsBackgroundStyle.Class = ""
        Me.timeFechaVence.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaVence.MonthCalendar.DisplayMonth = New Date(2013, 8, 1, 0, 0, 0, 0)
        Me.timeFechaVence.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.timeFechaVence.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.timeFechaVence.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.timeFechaVence.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFechaVence.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.timeFechaVence.MonthCalendar.NavigationBackgroundStyle.Class = ""
        Me.timeFechaVence.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFechaVence.MonthCalendar.TodayButtonVisible = True
        Me.timeFechaVence.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.timeFechaVence.Name = "timeFechaVence"
        Me.timeFechaVence.Size = New System.Drawing.Size(137, 20)
        Me.timeFechaVence.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.timeFechaVence.TabIndex = 82
        Me.timeFechaVence.UsaMenuContextual = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(43, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "Fecha:"
        '
        'timeFecha
        '
        '
        '
        '
        Me.timeFecha.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.timeFecha.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.timeFecha.ButtonCustom.Image = CType(resources.GetObject("timeFecha.ButtonCustom.Image"), System.Drawing.Image)
        Me.timeFecha.ButtonCustom.Visible = True
        Me.timeFecha.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.timeFecha.ButtonDropDown.Visible = True
        Me.timeFecha.EsRequerido = False
        Me.timeFecha.Location = New System.Drawing.Point(85, 148)
        '
        '
        '
        Me.timeFecha.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.timeFecha.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.timeFecha.MonthCalendar.BackgroundStyle.Class = ""
        Me.timeFecha.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFecha.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.Class = ""
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFecha.MonthCalendar.DisplayMonth = New Date(2013, 8, 1, 0, 0, 0, 0)
        Me.timeFecha.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.timeFecha.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.Class = ""
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFecha.MonthCalendar.TodayButtonVisible = True
        Me.timeFecha.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.timeFecha.Name = "timeFecha"
        Me.timeFecha.Size = New System.Drawing.Size(130, 20)
        Me.timeFecha.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.timeFecha.TabIndex = 4
        Me.timeFecha.UsaMenuContextual = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(324, 259)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Fojas:"
        '
        'txtFojas
        '
        Me.txtFojas.ArchivoFiltro = Nothing
        '
        '
        '
        Me.txtFojas.Border.Class = "TextBoxBorder"
        Me.txtFojas.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.txtFojas.ButtonCustom.Image = CType(resources.GetObject("txtFojas.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtFojas.ButtonCustom.Visible = True
        Me.txtFojas.EsRequerido = False
        Me.txtFojas.Location = New System.Drawing.Point(361, 257)
        Me.txtFojas.MinLength = 0
        Me.txtFojas.Name = "txtFojas"
        Me.txtFojas.Size = New System.Drawing.Size(234, 22)
        Me.txtFojas.SoloNumeros = False
        Me.txtFojas.TabIndex = 8
        Me.txtFojas.TablaCampo = "FOJAS"
        Me.txtFojas.TablaNombre = "EXPEDIENTESACTUACIONES"
        Me.txtFojas.TipoBuscador = NetComponentes.NetTextBox.Identificador.SinUso
        Me.txtFojas.UsaMenuContextual = False
        Me.txtFojas.ValidarCampoClave = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 257)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "Resolución:"
        '
        'txtResolucion
        '
        Me.txtResolucion.ArchivoFiltro = Nothing
        '
        '
        '
        Me.txtResolucion.Border.Class = "TextBoxBorder"
        Me.txtResolucion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.txtResolucion.ButtonCustom.Image = CType(resources.GetObject("txtResolucion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtResolucion.ButtonCustom.Visible = True
        Me.txtResolucion.EsRequerido = False
        Me.txtResolucion.Location = New System.Drawing.Point(86, 255)
        Me.txtResolucion.MinLength = 0
        Me.txtResolucion.Name = "txtResolucion"
        Me.txtResolucion.Size = New System.Drawing.Size(234, 22)
        Me.txtResolucion.SoloNumeros = False
        Me.txtResolucion.TabIndex = 7
        Me.txtResolucion.TablaCampo = "RESOLUCION"
        Me.txtResolucion.TablaNombre = "EXPEDIENTESACTUACIONES"
        Me.txtResolucion.TipoBuscador = NetComponentes.NetTextBox.Identificador.SinUso
        Me.txtResolucion.UsaMenuContextual = False
        Me.txtResolucion.ValidarCampoClave = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 214)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.ArchivoFiltro = Nothing
        '
        '
        '
        Me.txtObservaciones.Border.Class = "TextBoxBorder"
        Me.txtObservaciones.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.txtObservaciones.ButtonCustom.Image = CType(resources.GetObject("txtObservaciones.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtObservaciones.ButtonCustom.Visible = True
        Me.txtObservaciones.EsRequerido = False
        Me.txtObservaciones.Location = New System.Drawing.Point(86, 214)
        Me.txtObservaciones.MinLength = 0
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(509, 35)
        Me.txtObservaciones.SoloNumeros = False
        Me.txtObservaciones.TabIndex = 6
        Me.txtObservaciones.TablaCampo = Nothing
        Me.txtObservaciones.TablaNombre = Nothing
        Me.txtObservaciones.TipoBuscador = NetComponentes.NetTextBox.Identificador.SinUso
        Me.txtObservaciones.UsaMenuContextual = False
        Me.txtObservaciones.ValidarCampoClave = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.ArchivoFiltro = Nothing
        '
        '
        '
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.txtDescripcion.ButtonCustom.Image = CType(resources.GetObject("txtDescripcion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtDescripcion.ButtonCustom.Visible = True
        Me.txtDescripcion.EsRequerido = False
        Me.txtDescripcion.Location = New System.Drawing.Point(85, 174)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(510, 34)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 5
        Me.txtDescripcion.TablaCampo = Nothing
        Me.txtDescripcion.TablaNombre = Nothing
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.SinUso
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Actividad:"
        '
        'boxInstancias
        '
        Me.boxInstancias.BackColor = System.Drawing.Color.White
        Me.boxInstancias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxInstancias.EsRequerido = True
        Me.boxInstancias.FormattingEnabled = True
        Me.boxInstancias.Location = New System.Drawing.Point(85, 7)
        Me.boxInstancias.ModoBusqueda = False
        Me.boxInstancias.Name = "boxInstancias"
        Me.boxInstancias.Size = New System.Drawing.Size(510, 21)
        Me.boxInstancias.TabIndex = 1
        Me.boxInstancias.TablaCampo = Nothing
        Me.boxInstancias.TablaNombre = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(52, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Tipo:"
        '
        'boxTiposExpedientes
        '
        Me.boxTiposExpedientes.BackColor = System.Drawing.Color.White
        Me.boxTiposExpedientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposExpedientes.EsRequerido = True
        Me.boxTiposExpedientes.FormattingEnabled = True
        Me.boxTiposExpedientes.Location = New System.Drawing.Point(85, 36)
        Me.boxTiposExpedientes.ModoBusqueda = False
        Me.boxTiposExpedientes.Name = "boxTiposExpedientes"
        Me.boxTiposExpedientes.Size = New System.Drawing.Size(510, 21)
        Me.boxTiposExpedientes.TabIndex = 2
        Me.boxTiposExpedientes.TablaCampo = Nothing
        Me.boxTiposExpedientes.TablaNombre = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Instancia:"
        '
        'tb2
        '
        Me.tb2.Location = New System.Drawing.Point(4, 22)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(568, 397)
        Me.tb2.TabIndex = 1
        Me.tb2.UseVisualStyleBackColor = True
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.SQL
        '
        'frmExpedientesActuaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(663, 664)
        Me.Name = "frmExpedientesActuaciones"
        Me.Text = "frmExpedientesActuaciones"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEdicion.ResumeLayout(False)
        Me.tb1.ResumeLayout(False)
        Me.tb1.PerformLayout()
        CType(Me.boxfTiposActividades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelAdjuntoFisico.ResumeLayout(False)
        CType(Me.txtPathArchivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelAdjuntoBlob.ResumeLayout(False)
        CType(Me.txtArchivoBlob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.can_diasvence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timeFechaVence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timeFecha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabEdicion As System.Windows.Forms.TabControl
    Friend WithEvents tb1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents boxTiposExpedientes As NetComponentes.NetComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents boxInstancias As NetComponentes.NetComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtFojas As NetComponentes.NetTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtResolucion As NetComponentes.NetTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As NetComponentes.NetTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents timeFecha As NetComponentes.NetDateTimePicker
    Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Friend WithEvents txtPathArchivo As NetComponentes.NetTextBoxSearch
    Friend WithEvents btnCrearDocumento As NetComponentes.NetButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents timeFechaVence As NetComponentes.NetDateTimePicker
    Friend WithEvents can_diasvence As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chekAgendar As System.Windows.Forms.CheckBox
    Friend WithEvents tb2 As System.Windows.Forms.TabPage
    Friend WithEvents GuardarArchivo As System.Windows.Forms.SaveFileDialog
    Friend WithEvents chekMarSeleccionado As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents panelAdjuntoFisico As System.Windows.Forms.GroupBox
    Friend WithEvents panelAdjuntoBlob As System.Windows.Forms.GroupBox
    Friend WithEvents btnVerAdjuntoBlob As NetComponentes.NetButton
    Friend WithEvents txtArchivoBlob As NetComponentes.NetTextBoxSearch
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAdvertencia As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents boxfTiposActividades As NetComponentes.NetComboForm
End Class
