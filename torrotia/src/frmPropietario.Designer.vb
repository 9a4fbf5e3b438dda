<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPropietario
    Inherits torrotia.frmABM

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
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.dsFormPropietario = New torrotia.dsParametros()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.txtNombre = New NetComponentes.NetTextBox(Me.components)
        Me.lblDireccion = New System.Windows.Forms.Label()
        Me.txtDireccion = New NetComponentes.NetTextBox(Me.components)
        Me.lblCodigoPostal = New System.Windows.Forms.Label()
        Me.txtCodigoPostal = New NetComponentes.NetTextBox(Me.components)
        Me.lblLocalidad = New System.Windows.Forms.Label()
        Me.txtLocalidad = New NetComponentes.NetTextBox(Me.components)
        Me.lblCiudad = New System.Windows.Forms.Label()
        Me.txtCiudad = New NetComponentes.NetTextBox(Me.components)
        Me.lblProvincias = New System.Windows.Forms.Label()
        Me.boxProvincias = New NetComponentes.NetComboBox(Me.components)
        Me.lblTelefono = New System.Windows.Forms.Label()
        Me.txtTelefono = New NetComponentes.NetTextBox(Me.components)
        Me.lblMail = New System.Windows.Forms.Label()
        Me.txtMail = New NetComponentes.NetTextBox(Me.components)
        Me.lblCuit = New System.Windows.Forms.Label()
        Me.txtCuit = New NetComponentes.NetTextBox(Me.components)
        Me.lblTiposPersonas = New System.Windows.Forms.Label()
        Me.boxTiposPersonas = New NetComponentes.NetComboBox(Me.components)
        Me.lblTiposResponsables = New System.Windows.Forms.Label()
        Me.boxTiposResponsables = New NetComponentes.NetComboBox(Me.components)
        Me.lblIngresosBrutos = New System.Windows.Forms.Label()
        Me.txtIngresosBrutos = New NetComponentes.NetTextBox(Me.components)
        Me.lblFechaInicioActividades = New System.Windows.Forms.Label()
        Me.timeFechaInicioActividades = New NetComponentes.NetDateTimePicker(Me.components)
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormPropietario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'txtBuscar
        '
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.Letras
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(0, 0)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(467, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 7
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.Varchar
        '
        'dsFormPropietario
        '
        Me.dsFormPropietario.DataSetName = "dsParametros"
        Me.dsFormPropietario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblNombre)
        Me.tbEdicion.Controls.Add(Me.txtNombre)
        Me.tbEdicion.Controls.Add(Me.lblDireccion)
        Me.tbEdicion.Controls.Add(Me.txtDireccion)
        Me.tbEdicion.Controls.Add(Me.lblCodigoPostal)
        Me.tbEdicion.Controls.Add(Me.txtCodigoPostal)
        Me.tbEdicion.Controls.Add(Me.lblLocalidad)
        Me.tbEdicion.Controls.Add(Me.txtLocalidad)
        Me.tbEdicion.Controls.Add(Me.lblCiudad)
        Me.tbEdicion.Controls.Add(Me.txtCiudad)
        Me.tbEdicion.Controls.Add(Me.lblProvincias)
        Me.tbEdicion.Controls.Add(Me.boxProvincias)
        Me.tbEdicion.Controls.Add(Me.lblTelefono)
        Me.tbEdicion.Controls.Add(Me.txtTelefono)
        Me.tbEdicion.Controls.Add(Me.lblMail)
        Me.tbEdicion.Controls.Add(Me.txtMail)
        Me.tbEdicion.Controls.Add(Me.lblCuit)
        Me.tbEdicion.Controls.Add(Me.txtCuit)
        Me.tbEdicion.Controls.Add(Me.lblTiposPersonas)
        Me.tbEdicion.Controls.Add(Me.boxTiposPersonas)
        Me.tbEdicion.Controls.Add(Me.lblTiposResponsables)
        Me.tbEdicion.Controls.Add(Me.boxTiposResponsables)
        Me.tbEdicion.Controls.Add(Me.lblIngresosBrutos)
        Me.tbEdicion.Controls.Add(Me.txtIngresosBrutos)
        Me.tbEdicion.Controls.Add(Me.lblFechaInicioActividades)
        Me.tbEdicion.Controls.Add(Me.timeFechaInicioActividades)
        '
        'lblNombre
        '
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Location = New System.Drawing.Point(15, 23)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(120, 13)
        Me.lblNombre.TabIndex = 51
        Me.lblNombre.Text = "Nombre:"
        '
        'txtNombre
        '
        Me.txtNombre.ArchivoFiltro = Nothing
        Me.txtNombre.BackColor = System.Drawing.Color.White
        Me.txtNombre.Border.Class = "TextBoxBorder"
        Me.txtNombre.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNombre.EsRequerido = True
        Me.txtNombre.Location = New System.Drawing.Point(150, 20)
        Me.txtNombre.MinLength = 0
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(300, 22)
        Me.txtNombre.SoloNumeros = False
        Me.txtNombre.TabIndex = 1
        Me.txtNombre.TablaCampo = "NOMBRE"
        Me.txtNombre.TablaNombre = "PROPIETARIO"
        Me.txtNombre.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtNombre.UsaMenuContextual = False
        Me.txtNombre.ValidarCampoClave = False
        '
        'lblDireccion
        '
        Me.lblDireccion.AutoSize = True
        Me.lblDireccion.Location = New System.Drawing.Point(15, 53)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(120, 13)
        Me.lblDireccion.TabIndex = 52
        Me.lblDireccion.Text = "Dirección:"
        '
        'txtDireccion
        '
        Me.txtDireccion.ArchivoFiltro = Nothing
        Me.txtDireccion.BackColor = System.Drawing.Color.White
        Me.txtDireccion.Border.Class = "TextBoxBorder"
        Me.txtDireccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDireccion.EsRequerido = True
        Me.txtDireccion.Location = New System.Drawing.Point(150, 50)
        Me.txtDireccion.MinLength = 0
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(300, 22)
        Me.txtDireccion.SoloNumeros = False
        Me.txtDireccion.TabIndex = 2
        Me.txtDireccion.TablaCampo = "DIRECCION"
        Me.txtDireccion.TablaNombre = "PROPIETARIO"
        Me.txtDireccion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDireccion.UsaMenuContextual = False
        Me.txtDireccion.ValidarCampoClave = False
        '
        'lblCodigoPostal
        '
        Me.lblCodigoPostal.AutoSize = True
        Me.lblCodigoPostal.Location = New System.Drawing.Point(15, 83)
        Me.lblCodigoPostal.Name = "lblCodigoPostal"
        Me.lblCodigoPostal.Size = New System.Drawing.Size(120, 13)
        Me.lblCodigoPostal.TabIndex = 53
        Me.lblCodigoPostal.Text = "Código postal:"
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.ArchivoFiltro = Nothing
        Me.txtCodigoPostal.BackColor = System.Drawing.Color.White
        Me.txtCodigoPostal.Border.Class = "TextBoxBorder"
        Me.txtCodigoPostal.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCodigoPostal.EsRequerido = True
        Me.txtCodigoPostal.Location = New System.Drawing.Point(150, 80)
        Me.txtCodigoPostal.MinLength = 0
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(100, 22)
        Me.txtCodigoPostal.SoloNumeros = False
        Me.txtCodigoPostal.TabIndex = 3
        Me.txtCodigoPostal.TablaCampo = "CODIGOPOSTAL"
        Me.txtCodigoPostal.TablaNombre = "PROPIETARIO"
        Me.txtCodigoPostal.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtCodigoPostal.UsaMenuContextual = False
        Me.txtCodigoPostal.ValidarCampoClave = False
        '
        'lblLocalidad
        '
        Me.lblLocalidad.AutoSize = True
        Me.lblLocalidad.Location = New System.Drawing.Point(15, 113)
        Me.lblLocalidad.Name = "lblLocalidad"
        Me.lblLocalidad.Size = New System.Drawing.Size(120, 13)
        Me.lblLocalidad.TabIndex = 54
        Me.lblLocalidad.Text = "Localidad:"
        '
        'txtLocalidad
        '
        Me.txtLocalidad.ArchivoFiltro = Nothing
        Me.txtLocalidad.BackColor = System.Drawing.Color.White
        Me.txtLocalidad.Border.Class = "TextBoxBorder"
        Me.txtLocalidad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLocalidad.EsRequerido = True
        Me.txtLocalidad.Location = New System.Drawing.Point(150, 110)
        Me.txtLocalidad.MinLength = 0
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(300, 22)
        Me.txtLocalidad.SoloNumeros = False
        Me.txtLocalidad.TabIndex = 4
        Me.txtLocalidad.TablaCampo = "LOCALIDAD"
        Me.txtLocalidad.TablaNombre = "PROPIETARIO"
        Me.txtLocalidad.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtLocalidad.UsaMenuContextual = False
        Me.txtLocalidad.ValidarCampoClave = False
        '
        'lblCiudad
        '
        Me.lblCiudad.AutoSize = True
        Me.lblCiudad.Location = New System.Drawing.Point(15, 143)
        Me.lblCiudad.Name = "lblCiudad"
        Me.lblCiudad.Size = New System.Drawing.Size(120, 13)
        Me.lblCiudad.TabIndex = 55
        Me.lblCiudad.Text = "Ciudad:"
        '
        'txtCiudad
        '
        Me.txtCiudad.ArchivoFiltro = Nothing
        Me.txtCiudad.BackColor = System.Drawing.Color.White
        Me.txtCiudad.Border.Class = "TextBoxBorder"
        Me.txtCiudad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCiudad.EsRequerido = False
        Me.txtCiudad.Location = New System.Drawing.Point(150, 140)
        Me.txtCiudad.MinLength = 0
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Size = New System.Drawing.Size(300, 22)
        Me.txtCiudad.SoloNumeros = False
        Me.txtCiudad.TabIndex = 5
        Me.txtCiudad.TablaCampo = "CIUDAD"
        Me.txtCiudad.TablaNombre = "PROPIETARIO"
        Me.txtCiudad.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtCiudad.UsaMenuContextual = False
        Me.txtCiudad.ValidarCampoClave = False
        '
        'lblProvincias
        '
        Me.lblProvincias.AutoSize = True
        Me.lblProvincias.Location = New System.Drawing.Point(15, 173)
        Me.lblProvincias.Name = "lblProvincias"
        Me.lblProvincias.Size = New System.Drawing.Size(120, 13)
        Me.lblProvincias.TabIndex = 56
        Me.lblProvincias.Text = "Provincia:"
        '
        'boxProvincias
        '
        Me.boxProvincias.BackColor = System.Drawing.SystemColors.Window
        Me.boxProvincias.EsRequerido = False
        Me.boxProvincias.Location = New System.Drawing.Point(150, 170)
        Me.boxProvincias.Name = "boxProvincias"
        Me.boxProvincias.Size = New System.Drawing.Size(300, 23)
        Me.boxProvincias.TabIndex = 6
        '
        'lblTelefono
        '
        Me.lblTelefono.AutoSize = True
        Me.lblTelefono.Location = New System.Drawing.Point(15, 203)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Size = New System.Drawing.Size(120, 13)
        Me.lblTelefono.TabIndex = 57
        Me.lblTelefono.Text = "Teléfono:"
        '
        'txtTelefono
        '
        Me.txtTelefono.ArchivoFiltro = Nothing
        Me.txtTelefono.BackColor = System.Drawing.Color.White
        Me.txtTelefono.Border.Class = "TextBoxBorder"
        Me.txtTelefono.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTelefono.EsRequerido = False
        Me.txtTelefono.Location = New System.Drawing.Point(150, 200)
        Me.txtTelefono.MinLength = 0
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(300, 22)
        Me.txtTelefono.SoloNumeros = False
        Me.txtTelefono.TabIndex = 7
        Me.txtTelefono.TablaCampo = "TELEFONO"
        Me.txtTelefono.TablaNombre = "PROPIETARIO"
        Me.txtTelefono.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtTelefono.UsaMenuContextual = False
        Me.txtTelefono.ValidarCampoClave = False
        '
        'lblMail
        '
        Me.lblMail.AutoSize = True
        Me.lblMail.Location = New System.Drawing.Point(15, 233)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(120, 13)
        Me.lblMail.TabIndex = 58
        Me.lblMail.Text = "Mail:"
        '
        'txtMail
        '
        Me.txtMail.ArchivoFiltro = Nothing
        Me.txtMail.BackColor = System.Drawing.Color.White
        Me.txtMail.Border.Class = "TextBoxBorder"
        Me.txtMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMail.EsRequerido = False
        Me.txtMail.Location = New System.Drawing.Point(150, 230)
        Me.txtMail.MinLength = 0
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(300, 22)
        Me.txtMail.SoloNumeros = False
        Me.txtMail.TabIndex = 8
        Me.txtMail.TablaCampo = "MAIL"
        Me.txtMail.TablaNombre = "PROPIETARIO"
        Me.txtMail.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtMail.UsaMenuContextual = False
        Me.txtMail.ValidarCampoClave = False
        '
        'lblCuit
        '
        Me.lblCuit.AutoSize = True
        Me.lblCuit.Location = New System.Drawing.Point(15, 263)
        Me.lblCuit.Name = "lblCuit"
        Me.lblCuit.Size = New System.Drawing.Size(120, 13)
        Me.lblCuit.TabIndex = 59
        Me.lblCuit.Text = "Cuit:"
        '
        'txtCuit
        '
        Me.txtCuit.ArchivoFiltro = Nothing
        Me.txtCuit.BackColor = System.Drawing.Color.White
        Me.txtCuit.Border.Class = "TextBoxBorder"
        Me.txtCuit.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCuit.EsRequerido = True
        Me.txtCuit.Location = New System.Drawing.Point(150, 260)
        Me.txtCuit.MinLength = 0
        Me.txtCuit.Name = "txtCuit"
        Me.txtCuit.Size = New System.Drawing.Size(150, 22)
        Me.txtCuit.SoloNumeros = False
        Me.txtCuit.TabIndex = 9
        Me.txtCuit.TablaCampo = "CUIT"
        Me.txtCuit.TablaNombre = "PROPIETARIO"
        Me.txtCuit.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtCuit.UsaMenuContextual = False
        Me.txtCuit.ValidarCampoClave = False
        '
        'lblTiposPersonas
        '
        Me.lblTiposPersonas.AutoSize = True
        Me.lblTiposPersonas.Location = New System.Drawing.Point(15, 293)
        Me.lblTiposPersonas.Name = "lblTiposPersonas"
        Me.lblTiposPersonas.Size = New System.Drawing.Size(120, 13)
        Me.lblTiposPersonas.TabIndex = 60
        Me.lblTiposPersonas.Text = "Tipo persona:"
        '
        'boxTiposPersonas
        '
        Me.boxTiposPersonas.BackColor = System.Drawing.SystemColors.Window
        Me.boxTiposPersonas.EsRequerido = False
        Me.boxTiposPersonas.Location = New System.Drawing.Point(150, 290)
        Me.boxTiposPersonas.Name = "boxTiposPersonas"
        Me.boxTiposPersonas.Size = New System.Drawing.Size(300, 23)
        Me.boxTiposPersonas.TabIndex = 10
        '
        'lblTiposResponsables
        '
        Me.lblTiposResponsables.AutoSize = True
        Me.lblTiposResponsables.Location = New System.Drawing.Point(15, 323)
        Me.lblTiposResponsables.Name = "lblTiposResponsables"
        Me.lblTiposResponsables.Size = New System.Drawing.Size(120, 13)
        Me.lblTiposResponsables.TabIndex = 61
        Me.lblTiposResponsables.Text = "Tipo responsable:"
        '
        'boxTiposResponsables
        '
        Me.boxTiposResponsables.BackColor = System.Drawing.SystemColors.Window
        Me.boxTiposResponsables.EsRequerido = False
        Me.boxTiposResponsables.Location = New System.Drawing.Point(150, 320)
        Me.boxTiposResponsables.Name = "boxTiposResponsables"
        Me.boxTiposResponsables.Size = New System.Drawing.Size(300, 23)
        Me.boxTiposResponsables.TabIndex = 11
        '
        'lblIngresosBrutos
        '
        Me.lblIngresosBrutos.AutoSize = True
        Me.lblIngresosBrutos.Location = New System.Drawing.Point(15, 353)
        Me.lblIngresosBrutos.Name = "lblIngresosBrutos"
        Me.lblIngresosBrutos.Size = New System.Drawing.Size(120, 13)
        Me.lblIngresosBrutos.TabIndex = 62
        Me.lblIngresosBrutos.Text = "Ingresos brutos:"
        '
        'txtIngresosBrutos
        '
        Me.txtIngresosBrutos.ArchivoFiltro = Nothing
        Me.txtIngresosBrutos.BackColor = System.Drawing.Color.White
        Me.txtIngresosBrutos.Border.Class = "TextBoxBorder"
        Me.txtIngresosBrutos.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtIngresosBrutos.EsRequerido = False
        Me.txtIngresosBrutos.Location = New System.Drawing.Point(150, 350)
        Me.txtIngresosBrutos.MinLength = 0
        Me.txtIngresosBrutos.Name = "txtIngresosBrutos"
        Me.txtIngresosBrutos.Size = New System.Drawing.Size(150, 22)
        Me.txtIngresosBrutos.SoloNumeros = False
        Me.txtIngresosBrutos.TabIndex = 12
        Me.txtIngresosBrutos.TablaCampo = "INGRESOSBRUTOS"
        Me.txtIngresosBrutos.TablaNombre = "PROPIETARIO"
        Me.txtIngresosBrutos.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtIngresosBrutos.UsaMenuContextual = False
        Me.txtIngresosBrutos.ValidarCampoClave = False
        '
        'lblFechaInicioActividades
        '
        Me.lblFechaInicioActividades.AutoSize = True
        Me.lblFechaInicioActividades.Location = New System.Drawing.Point(15, 383)
        Me.lblFechaInicioActividades.Name = "lblFechaInicioActividades"
        Me.lblFechaInicioActividades.Size = New System.Drawing.Size(120, 13)
        Me.lblFechaInicioActividades.TabIndex = 63
        Me.lblFechaInicioActividades.Text = "Inicio actividades:"
        '
        'timeFechaInicioActividades
        '
        Me.timeFechaInicioActividades.EsRequerido = False
        Me.timeFechaInicioActividades.Location = New System.Drawing.Point(150, 380)
        Me.timeFechaInicioActividades.Name = "timeFechaInicioActividades"
        Me.timeFechaInicioActividades.Size = New System.Drawing.Size(150, 22)
        Me.timeFechaInicioActividades.TabIndex = 13
        Me.timeFechaInicioActividades.UsaMenuContextual = False
        '
        'frmPropietario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Name = "frmPropietario"
        Me.Text = "Propietario / "
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormPropietario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormPropietario As torrotia.dsParametros
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As NetComponentes.NetTextBox
    Friend WithEvents lblDireccion As System.Windows.Forms.Label
    Friend WithEvents txtDireccion As NetComponentes.NetTextBox
    Friend WithEvents lblCodigoPostal As System.Windows.Forms.Label
    Friend WithEvents txtCodigoPostal As NetComponentes.NetTextBox
    Friend WithEvents lblLocalidad As System.Windows.Forms.Label
    Friend WithEvents txtLocalidad As NetComponentes.NetTextBox
    Friend WithEvents lblCiudad As System.Windows.Forms.Label
    Friend WithEvents txtCiudad As NetComponentes.NetTextBox
    Friend WithEvents lblProvincias As System.Windows.Forms.Label
    Friend WithEvents boxProvincias As NetComponentes.NetComboBox
    Friend WithEvents lblTelefono As System.Windows.Forms.Label
    Friend WithEvents txtTelefono As NetComponentes.NetTextBox
    Friend WithEvents lblMail As System.Windows.Forms.Label
    Friend WithEvents txtMail As NetComponentes.NetTextBox
    Friend WithEvents lblCuit As System.Windows.Forms.Label
    Friend WithEvents txtCuit As NetComponentes.NetTextBox
    Friend WithEvents lblTiposPersonas As System.Windows.Forms.Label
    Friend WithEvents boxTiposPersonas As NetComponentes.NetComboBox
    Friend WithEvents lblTiposResponsables As System.Windows.Forms.Label
    Friend WithEvents boxTiposResponsables As NetComponentes.NetComboBox
    Friend WithEvents lblIngresosBrutos As System.Windows.Forms.Label
    Friend WithEvents txtIngresosBrutos As NetComponentes.NetTextBox
    Friend WithEvents lblFechaInicioActividades As System.Windows.Forms.Label
    Friend WithEvents timeFechaInicioActividades As NetComponentes.NetDateTimePicker

End Class
