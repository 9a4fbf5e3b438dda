<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTiposComprobantes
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
        Me.dsFormComprobantes = New torrotia.dsComprobantes()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.txtTitulo = New NetComponentes.NetTextBox(Me.components)
        Me.lblTipos = New System.Windows.Forms.Label()
        Me.boxTipos = New NetComponentes.NetComboBox(Me.components)
        Me.lblPuestos = New System.Windows.Forms.Label()
        Me.boxPuestos = New NetComponentes.NetComboBox(Me.components)
        Me.lblLetras = New System.Windows.Forms.Label()
        Me.boxLetras = New NetComponentes.NetComboBox(Me.components)
        Me.lblAfipTiposComprobantes = New System.Windows.Forms.Label()
        Me.boxAfipTiposComprobantes = New NetComponentes.NetComboBox(Me.components)
        Me.lblTiposComprobantesAnula = New System.Windows.Forms.Label()
        Me.boxTiposComprobantesAnula = New NetComponentes.NetComboBox(Me.components)
        Me.lblCoeCaja = New System.Windows.Forms.Label()
        Me.numCoeCaja = New System.Windows.Forms.NumericUpDown()
        Me.lblCoeCtaCte = New System.Windows.Forms.Label()
        Me.numCoeCtaCte = New System.Windows.Forms.NumericUpDown()
        Me.lblCanCopias = New System.Windows.Forms.Label()
        Me.numCanCopias = New System.Windows.Forms.NumericUpDown()
        Me.lblPlazoAnulacion = New System.Windows.Forms.Label()
        Me.numPlazoAnulacion = New System.Windows.Forms.NumericUpDown()
        Me.lblImpMaximo = New System.Windows.Forms.Label()
        Me.numImpMaximo = New System.Windows.Forms.NumericUpDown()
        Me.lblNroUltimoEmitido = New System.Windows.Forms.Label()
        Me.numNroUltimoEmitido = New System.Windows.Forms.NumericUpDown()
        Me.lblSubdiario = New System.Windows.Forms.Label()
        Me.txtSubdiario = New NetComponentes.NetTextBox(Me.components)
        Me.lblArchivoPlantilla = New System.Windows.Forms.Label()
        Me.txtArchivoPlantilla = New NetComponentes.NetTextBox(Me.components)
        Me.lblLeyendaAdicional = New System.Windows.Forms.Label()
        Me.txtLeyendaAdicional = New NetComponentes.NetTextBox(Me.components)
        Me.lblImprime = New System.Windows.Forms.Label()
        Me.chkImprime = New System.Windows.Forms.CheckBox()
        Me.lblAfipValida = New System.Windows.Forms.Label()
        Me.chkAfipValida = New System.Windows.Forms.CheckBox()
        Me.lblActivo = New System.Windows.Forms.Label()
        Me.chkActivo = New System.Windows.Forms.CheckBox()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormComprobantes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCoeCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCoeCtaCte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCanCopias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPlazoAnulacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImpMaximo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNroUltimoEmitido, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        Me.tbEdicion.Controls.Add(Me.lblTitulo)
        Me.tbEdicion.Controls.Add(Me.txtTitulo)
        Me.tbEdicion.Controls.Add(Me.lblTipos)
        Me.tbEdicion.Controls.Add(Me.boxTipos)
        Me.tbEdicion.Controls.Add(Me.lblPuestos)
        Me.tbEdicion.Controls.Add(Me.boxPuestos)
        Me.tbEdicion.Controls.Add(Me.lblLetras)
        Me.tbEdicion.Controls.Add(Me.boxLetras)
        Me.tbEdicion.Controls.Add(Me.lblAfipTiposComprobantes)
        Me.tbEdicion.Controls.Add(Me.boxAfipTiposComprobantes)
        Me.tbEdicion.Controls.Add(Me.lblTiposComprobantesAnula)
        Me.tbEdicion.Controls.Add(Me.boxTiposComprobantesAnula)
        Me.tbEdicion.Controls.Add(Me.lblCoeCaja)
        Me.tbEdicion.Controls.Add(Me.numCoeCaja)
        Me.tbEdicion.Controls.Add(Me.lblCoeCtaCte)
        Me.tbEdicion.Controls.Add(Me.numCoeCtaCte)
        Me.tbEdicion.Controls.Add(Me.lblCanCopias)
        Me.tbEdicion.Controls.Add(Me.numCanCopias)
        Me.tbEdicion.Controls.Add(Me.lblPlazoAnulacion)
        Me.tbEdicion.Controls.Add(Me.numPlazoAnulacion)
        Me.tbEdicion.Controls.Add(Me.lblImpMaximo)
        Me.tbEdicion.Controls.Add(Me.numImpMaximo)
        Me.tbEdicion.Controls.Add(Me.lblNroUltimoEmitido)
        Me.tbEdicion.Controls.Add(Me.numNroUltimoEmitido)
        Me.tbEdicion.Controls.Add(Me.lblSubdiario)
        Me.tbEdicion.Controls.Add(Me.txtSubdiario)
        Me.tbEdicion.Controls.Add(Me.lblArchivoPlantilla)
        Me.tbEdicion.Controls.Add(Me.txtArchivoPlantilla)
        Me.tbEdicion.Controls.Add(Me.lblLeyendaAdicional)
        Me.tbEdicion.Controls.Add(Me.txtLeyendaAdicional)
        Me.tbEdicion.Controls.Add(Me.lblImprime)
        Me.tbEdicion.Controls.Add(Me.chkImprime)
        Me.tbEdicion.Controls.Add(Me.lblAfipValida)
        Me.tbEdicion.Controls.Add(Me.chkAfipValida)
        Me.tbEdicion.Controls.Add(Me.lblActivo)
        Me.tbEdicion.Controls.Add(Me.chkActivo)
        Me.tbEdicion.AutoScroll = True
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
        'dsFormComprobantes
        '
        Me.dsFormComprobantes.DataSetName = "dsComprobantes"
        Me.dsFormComprobantes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 24)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.TabIndex = 1
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.ArchivoFiltro = Nothing
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(160, 20)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(364, 22)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 2
        Me.txtDescripcion.TablaCampo = Nothing
        Me.txtDescripcion.TablaNombre = Nothing
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Location = New System.Drawing.Point(15, 52)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.TabIndex = 3
        Me.lblTitulo.Text = "Título:"
        '
        'txtTitulo
        '
        Me.txtTitulo.ArchivoFiltro = Nothing
        Me.txtTitulo.BackColor = System.Drawing.Color.White
        Me.txtTitulo.Border.Class = "TextBoxBorder"
        Me.txtTitulo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTitulo.EsRequerido = False
        Me.txtTitulo.Location = New System.Drawing.Point(160, 48)
        Me.txtTitulo.MinLength = 0
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New System.Drawing.Size(364, 22)
        Me.txtTitulo.SoloNumeros = False
        Me.txtTitulo.TabIndex = 4
        Me.txtTitulo.TablaCampo = Nothing
        Me.txtTitulo.TablaNombre = Nothing
        Me.txtTitulo.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtTitulo.UsaMenuContextual = False
        Me.txtTitulo.ValidarCampoClave = False
        '
        'lblTipos
        '
        Me.lblTipos.AutoSize = True
        Me.lblTipos.Location = New System.Drawing.Point(15, 80)
        Me.lblTipos.Name = "lblTipos"
        Me.lblTipos.TabIndex = 5
        Me.lblTipos.Text = "Tipo:"
        '
        'boxTipos
        '
        Me.boxTipos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTipos.EsRequerido = True
        Me.boxTipos.FormattingEnabled = True
        Me.boxTipos.Location = New System.Drawing.Point(160, 76)
        Me.boxTipos.ModoBusqueda = False
        Me.boxTipos.Name = "boxTipos"
        Me.boxTipos.Size = New System.Drawing.Size(364, 21)
        Me.boxTipos.TabIndex = 6
        Me.boxTipos.TablaCampo = Nothing
        Me.boxTipos.TablaNombre = Nothing
        '
        'lblPuestos
        '
        Me.lblPuestos.AutoSize = True
        Me.lblPuestos.Location = New System.Drawing.Point(15, 108)
        Me.lblPuestos.Name = "lblPuestos"
        Me.lblPuestos.TabIndex = 7
        Me.lblPuestos.Text = "Puesto:"
        '
        'boxPuestos
        '
        Me.boxPuestos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPuestos.EsRequerido = True
        Me.boxPuestos.FormattingEnabled = True
        Me.boxPuestos.Location = New System.Drawing.Point(160, 104)
        Me.boxPuestos.ModoBusqueda = False
        Me.boxPuestos.Name = "boxPuestos"
        Me.boxPuestos.Size = New System.Drawing.Size(364, 21)
        Me.boxPuestos.TabIndex = 8
        Me.boxPuestos.TablaCampo = Nothing
        Me.boxPuestos.TablaNombre = Nothing
        '
        'lblLetras
        '
        Me.lblLetras.AutoSize = True
        Me.lblLetras.Location = New System.Drawing.Point(15, 136)
        Me.lblLetras.Name = "lblLetras"
        Me.lblLetras.TabIndex = 9
        Me.lblLetras.Text = "Letra:"
        '
        'boxLetras
        '
        Me.boxLetras.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxLetras.EsRequerido = True
        Me.boxLetras.FormattingEnabled = True
        Me.boxLetras.Location = New System.Drawing.Point(160, 132)
        Me.boxLetras.ModoBusqueda = False
        Me.boxLetras.Name = "boxLetras"
        Me.boxLetras.Size = New System.Drawing.Size(364, 21)
        Me.boxLetras.TabIndex = 10
        Me.boxLetras.TablaCampo = Nothing
        Me.boxLetras.TablaNombre = Nothing
        '
        'lblAfipTiposComprobantes
        '
        Me.lblAfipTiposComprobantes.AutoSize = True
        Me.lblAfipTiposComprobantes.Location = New System.Drawing.Point(15, 164)
        Me.lblAfipTiposComprobantes.Name = "lblAfipTiposComprobantes"
        Me.lblAfipTiposComprobantes.TabIndex = 11
        Me.lblAfipTiposComprobantes.Text = "Comprobante AFIP:"
        '
        'boxAfipTiposComprobantes
        '
        Me.boxAfipTiposComprobantes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxAfipTiposComprobantes.EsRequerido = False
        Me.boxAfipTiposComprobantes.FormattingEnabled = True
        Me.boxAfipTiposComprobantes.Location = New System.Drawing.Point(160, 160)
        Me.boxAfipTiposComprobantes.ModoBusqueda = False
        Me.boxAfipTiposComprobantes.Name = "boxAfipTiposComprobantes"
        Me.boxAfipTiposComprobantes.Size = New System.Drawing.Size(364, 21)
        Me.boxAfipTiposComprobantes.TabIndex = 12
        Me.boxAfipTiposComprobantes.TablaCampo = Nothing
        Me.boxAfipTiposComprobantes.TablaNombre = Nothing
        '
        'lblTiposComprobantesAnula
        '
        Me.lblTiposComprobantesAnula.AutoSize = True
        Me.lblTiposComprobantesAnula.Location = New System.Drawing.Point(15, 192)
        Me.lblTiposComprobantesAnula.Name = "lblTiposComprobantesAnula"
        Me.lblTiposComprobantesAnula.TabIndex = 13
        Me.lblTiposComprobantesAnula.Text = "Anula con:"
        '
        'boxTiposComprobantesAnula
        '
        Me.boxTiposComprobantesAnula.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposComprobantesAnula.EsRequerido = False
        Me.boxTiposComprobantesAnula.FormattingEnabled = True
        Me.boxTiposComprobantesAnula.Location = New System.Drawing.Point(160, 188)
        Me.boxTiposComprobantesAnula.ModoBusqueda = False
        Me.boxTiposComprobantesAnula.Name = "boxTiposComprobantesAnula"
        Me.boxTiposComprobantesAnula.Size = New System.Drawing.Size(364, 21)
        Me.boxTiposComprobantesAnula.TabIndex = 14
        Me.boxTiposComprobantesAnula.TablaCampo = Nothing
        Me.boxTiposComprobantesAnula.TablaNombre = Nothing
        '
        'lblCoeCaja
        '
        Me.lblCoeCaja.AutoSize = True
        Me.lblCoeCaja.Location = New System.Drawing.Point(15, 220)
        Me.lblCoeCaja.Name = "lblCoeCaja"
        Me.lblCoeCaja.TabIndex = 15
        Me.lblCoeCaja.Text = "Coef. caja:"
        '
        'numCoeCaja
        '
        Me.numCoeCaja.Location = New System.Drawing.Point(160, 216)
        Me.numCoeCaja.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCoeCaja.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.numCoeCaja.Name = "numCoeCaja"
        Me.numCoeCaja.Size = New System.Drawing.Size(120, 20)
        Me.numCoeCaja.TabIndex = 16
        Me.numCoeCaja.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCoeCtaCte
        '
        Me.lblCoeCtaCte.AutoSize = True
        Me.lblCoeCtaCte.Location = New System.Drawing.Point(15, 248)
        Me.lblCoeCtaCte.Name = "lblCoeCtaCte"
        Me.lblCoeCtaCte.TabIndex = 17
        Me.lblCoeCtaCte.Text = "Coef. cta. cte.:"
        '
        'numCoeCtaCte
        '
        Me.numCoeCtaCte.Location = New System.Drawing.Point(160, 244)
        Me.numCoeCtaCte.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCoeCtaCte.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.numCoeCtaCte.Name = "numCoeCtaCte"
        Me.numCoeCtaCte.Size = New System.Drawing.Size(120, 20)
        Me.numCoeCtaCte.TabIndex = 18
        Me.numCoeCtaCte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCanCopias
        '
        Me.lblCanCopias.AutoSize = True
        Me.lblCanCopias.Location = New System.Drawing.Point(15, 276)
        Me.lblCanCopias.Name = "lblCanCopias"
        Me.lblCanCopias.TabIndex = 19
        Me.lblCanCopias.Text = "Copias:"
        '
        'numCanCopias
        '
        Me.numCanCopias.Location = New System.Drawing.Point(160, 272)
        Me.numCanCopias.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numCanCopias.Name = "numCanCopias"
        Me.numCanCopias.Size = New System.Drawing.Size(120, 20)
        Me.numCanCopias.TabIndex = 20
        Me.numCanCopias.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPlazoAnulacion
        '
        Me.lblPlazoAnulacion.AutoSize = True
        Me.lblPlazoAnulacion.Location = New System.Drawing.Point(15, 304)
        Me.lblPlazoAnulacion.Name = "lblPlazoAnulacion"
        Me.lblPlazoAnulacion.TabIndex = 21
        Me.lblPlazoAnulacion.Text = "Plazo anulación (días):"
        '
        'numPlazoAnulacion
        '
        Me.numPlazoAnulacion.Location = New System.Drawing.Point(160, 300)
        Me.numPlazoAnulacion.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numPlazoAnulacion.Name = "numPlazoAnulacion"
        Me.numPlazoAnulacion.Size = New System.Drawing.Size(120, 20)
        Me.numPlazoAnulacion.TabIndex = 22
        Me.numPlazoAnulacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblImpMaximo
        '
        Me.lblImpMaximo.AutoSize = True
        Me.lblImpMaximo.Location = New System.Drawing.Point(15, 332)
        Me.lblImpMaximo.Name = "lblImpMaximo"
        Me.lblImpMaximo.TabIndex = 23
        Me.lblImpMaximo.Text = "Importe máximo:"
        '
        'numImpMaximo
        '
        Me.numImpMaximo.DecimalPlaces = 2
        Me.numImpMaximo.Location = New System.Drawing.Point(160, 328)
        Me.numImpMaximo.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numImpMaximo.Name = "numImpMaximo"
        Me.numImpMaximo.Size = New System.Drawing.Size(120, 20)
        Me.numImpMaximo.TabIndex = 24
        Me.numImpMaximo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNroUltimoEmitido
        '
        Me.lblNroUltimoEmitido.AutoSize = True
        Me.lblNroUltimoEmitido.Location = New System.Drawing.Point(15, 360)
        Me.lblNroUltimoEmitido.Name = "lblNroUltimoEmitido"
        Me.lblNroUltimoEmitido.TabIndex = 25
        Me.lblNroUltimoEmitido.Text = "Último número emitido:"
        '
        'numNroUltimoEmitido
        '
        Me.numNroUltimoEmitido.Location = New System.Drawing.Point(160, 356)
        Me.numNroUltimoEmitido.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.numNroUltimoEmitido.Name = "numNroUltimoEmitido"
        Me.numNroUltimoEmitido.Size = New System.Drawing.Size(120, 20)
        Me.numNroUltimoEmitido.TabIndex = 26
        Me.numNroUltimoEmitido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSubdiario
        '
        Me.lblSubdiario.AutoSize = True
        Me.lblSubdiario.Location = New System.Drawing.Point(15, 388)
        Me.lblSubdiario.Name = "lblSubdiario"
        Me.lblSubdiario.TabIndex = 27
        Me.lblSubdiario.Text = "Subdiario:"
        '
        'txtSubdiario
        '
        Me.txtSubdiario.ArchivoFiltro = Nothing
        Me.txtSubdiario.BackColor = System.Drawing.Color.White
        Me.txtSubdiario.Border.Class = "TextBoxBorder"
        Me.txtSubdiario.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSubdiario.EsRequerido = False
        Me.txtSubdiario.Location = New System.Drawing.Point(160, 384)
        Me.txtSubdiario.MinLength = 0
        Me.txtSubdiario.Name = "txtSubdiario"
        Me.txtSubdiario.Size = New System.Drawing.Size(364, 22)
        Me.txtSubdiario.SoloNumeros = False
        Me.txtSubdiario.TabIndex = 28
        Me.txtSubdiario.TablaCampo = Nothing
        Me.txtSubdiario.TablaNombre = Nothing
        Me.txtSubdiario.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtSubdiario.UsaMenuContextual = False
        Me.txtSubdiario.ValidarCampoClave = False
        '
        'lblArchivoPlantilla
        '
        Me.lblArchivoPlantilla.AutoSize = True
        Me.lblArchivoPlantilla.Location = New System.Drawing.Point(15, 416)
        Me.lblArchivoPlantilla.Name = "lblArchivoPlantilla"
        Me.lblArchivoPlantilla.TabIndex = 29
        Me.lblArchivoPlantilla.Text = "Archivo plantilla:"
        '
        'txtArchivoPlantilla
        '
        Me.txtArchivoPlantilla.ArchivoFiltro = Nothing
        Me.txtArchivoPlantilla.BackColor = System.Drawing.Color.White
        Me.txtArchivoPlantilla.Border.Class = "TextBoxBorder"
        Me.txtArchivoPlantilla.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtArchivoPlantilla.EsRequerido = False
        Me.txtArchivoPlantilla.Location = New System.Drawing.Point(160, 412)
        Me.txtArchivoPlantilla.MinLength = 0
        Me.txtArchivoPlantilla.Name = "txtArchivoPlantilla"
        Me.txtArchivoPlantilla.Size = New System.Drawing.Size(364, 22)
        Me.txtArchivoPlantilla.SoloNumeros = False
        Me.txtArchivoPlantilla.TabIndex = 30
        Me.txtArchivoPlantilla.TablaCampo = Nothing
        Me.txtArchivoPlantilla.TablaNombre = Nothing
        Me.txtArchivoPlantilla.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtArchivoPlantilla.UsaMenuContextual = False
        Me.txtArchivoPlantilla.ValidarCampoClave = False
        '
        'lblLeyendaAdicional
        '
        Me.lblLeyendaAdicional.AutoSize = True
        Me.lblLeyendaAdicional.Location = New System.Drawing.Point(15, 444)
        Me.lblLeyendaAdicional.Name = "lblLeyendaAdicional"
        Me.lblLeyendaAdicional.TabIndex = 31
        Me.lblLeyendaAdicional.Text = "Leyenda adicional:"
        '
        'txtLeyendaAdicional
        '
        Me.txtLeyendaAdicional.ArchivoFiltro = Nothing
        Me.txtLeyendaAdicional.BackColor = System.Drawing.Color.White
        Me.txtLeyendaAdicional.Border.Class = "TextBoxBorder"
        Me.txtLeyendaAdicional.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLeyendaAdicional.EsRequerido = False
        Me.txtLeyendaAdicional.Location = New System.Drawing.Point(160, 440)
        Me.txtLeyendaAdicional.MinLength = 0
        Me.txtLeyendaAdicional.Name = "txtLeyendaAdicional"
        Me.txtLeyendaAdicional.Size = New System.Drawing.Size(364, 22)
        Me.txtLeyendaAdicional.SoloNumeros = False
        Me.txtLeyendaAdicional.TabIndex = 32
        Me.txtLeyendaAdicional.TablaCampo = Nothing
        Me.txtLeyendaAdicional.TablaNombre = Nothing
        Me.txtLeyendaAdicional.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtLeyendaAdicional.UsaMenuContextual = False
        Me.txtLeyendaAdicional.ValidarCampoClave = False
        '
        'lblImprime
        '
        Me.lblImprime.AutoSize = True
        Me.lblImprime.Location = New System.Drawing.Point(15, 472)
        Me.lblImprime.Name = "lblImprime"
        Me.lblImprime.TabIndex = 33
        Me.lblImprime.Text = "Imprime:"
        '
        'chkImprime
        '
        Me.chkImprime.AutoSize = True
        Me.chkImprime.Location = New System.Drawing.Point(160, 472)
        Me.chkImprime.Name = "chkImprime"
        Me.chkImprime.Size = New System.Drawing.Size(15, 14)
        Me.chkImprime.TabIndex = 34
        Me.chkImprime.UseVisualStyleBackColor = True
        '
        'lblAfipValida
        '
        Me.lblAfipValida.AutoSize = True
        Me.lblAfipValida.Location = New System.Drawing.Point(15, 500)
        Me.lblAfipValida.Name = "lblAfipValida"
        Me.lblAfipValida.TabIndex = 35
        Me.lblAfipValida.Text = "Valida en AFIP:"
        '
        'chkAfipValida
        '
        Me.chkAfipValida.AutoSize = True
        Me.chkAfipValida.Location = New System.Drawing.Point(160, 500)
        Me.chkAfipValida.Name = "chkAfipValida"
        Me.chkAfipValida.Size = New System.Drawing.Size(15, 14)
        Me.chkAfipValida.TabIndex = 36
        Me.chkAfipValida.UseVisualStyleBackColor = True
        '
        'lblActivo
        '
        Me.lblActivo.AutoSize = True
        Me.lblActivo.Location = New System.Drawing.Point(15, 528)
        Me.lblActivo.Name = "lblActivo"
        Me.lblActivo.TabIndex = 37
        Me.lblActivo.Text = "Activo:"
        '
        'chkActivo
        '
        Me.chkActivo.AutoSize = True
        Me.chkActivo.Location = New System.Drawing.Point(160, 528)
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Size = New System.Drawing.Size(15, 14)
        Me.chkActivo.TabIndex = 38
        Me.chkActivo.UseVisualStyleBackColor = True
        '
        'frmTiposComprobantes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 672)
        Me.Name = "frmTiposComprobantes"
        Me.Text = "Tipos de Comprobantes / "
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormComprobantes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCoeCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCoeCtaCte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCanCopias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPlazoAnulacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImpMaximo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNroUltimoEmitido, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormComprobantes As torrotia.dsComprobantes
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents txtTitulo As NetComponentes.NetTextBox
    Friend WithEvents lblTipos As System.Windows.Forms.Label
    Friend WithEvents boxTipos As NetComponentes.NetComboBox
    Friend WithEvents lblPuestos As System.Windows.Forms.Label
    Friend WithEvents boxPuestos As NetComponentes.NetComboBox
    Friend WithEvents lblLetras As System.Windows.Forms.Label
    Friend WithEvents boxLetras As NetComponentes.NetComboBox
    Friend WithEvents lblAfipTiposComprobantes As System.Windows.Forms.Label
    Friend WithEvents boxAfipTiposComprobantes As NetComponentes.NetComboBox
    Friend WithEvents lblTiposComprobantesAnula As System.Windows.Forms.Label
    Friend WithEvents boxTiposComprobantesAnula As NetComponentes.NetComboBox
    Friend WithEvents lblCoeCaja As System.Windows.Forms.Label
    Friend WithEvents numCoeCaja As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCoeCtaCte As System.Windows.Forms.Label
    Friend WithEvents numCoeCtaCte As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCanCopias As System.Windows.Forms.Label
    Friend WithEvents numCanCopias As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPlazoAnulacion As System.Windows.Forms.Label
    Friend WithEvents numPlazoAnulacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblImpMaximo As System.Windows.Forms.Label
    Friend WithEvents numImpMaximo As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNroUltimoEmitido As System.Windows.Forms.Label
    Friend WithEvents numNroUltimoEmitido As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSubdiario As System.Windows.Forms.Label
    Friend WithEvents txtSubdiario As NetComponentes.NetTextBox
    Friend WithEvents lblArchivoPlantilla As System.Windows.Forms.Label
    Friend WithEvents txtArchivoPlantilla As NetComponentes.NetTextBox
    Friend WithEvents lblLeyendaAdicional As System.Windows.Forms.Label
    Friend WithEvents txtLeyendaAdicional As NetComponentes.NetTextBox
    Friend WithEvents lblImprime As System.Windows.Forms.Label
    Friend WithEvents chkImprime As System.Windows.Forms.CheckBox
    Friend WithEvents lblAfipValida As System.Windows.Forms.Label
    Friend WithEvents chkAfipValida As System.Windows.Forms.CheckBox
    Friend WithEvents lblActivo As System.Windows.Forms.Label
    Friend WithEvents chkActivo As System.Windows.Forms.CheckBox

End Class
