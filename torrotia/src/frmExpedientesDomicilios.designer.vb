<global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpedientesDomicilios
    Inherits frmVALVONIABase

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpedientesDomicilios))
        Me.Label4 = New System.Windows.Forms.Label
        Me.boxTiposDomicilios = New NetComponentes.NetComboBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDireccion = New NetComponentes.NetTextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCodigoPostal = New NetComponentes.NetTextBox(Me.components)
        Me.txtLocalidad = New NetComponentes.NetTextBox(Me.components)
        Me.txtCiudad = New NetComponentes.NetTextBox(Me.components)
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Bar2 = New DevComponents.DotNetBar.Bar
        Me.btnCopiarDireccion = New NetComponentes.NetButton(Me.components)
        Me.txtParte = New System.Windows.Forms.TextBox
        Me.boxProvincias = New DevComponents.DotNetBar.Controls.ComboTree
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar2.SuspendLayout()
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
        Me.Bar1.Size = New System.Drawing.Size(502, 50)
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
        Me.tabFicha2.Size = New System.Drawing.Size(582, 439)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.boxProvincias)
        Me.tabGeneral.Controls.Add(Me.txtParte)
        Me.tabGeneral.Controls.Add(Me.Bar2)
        Me.tabGeneral.Controls.Add(Me.txtLocalidad)
        Me.tabGeneral.Controls.Add(Me.txtCiudad)
        Me.tabGeneral.Controls.Add(Me.Label29)
        Me.tabGeneral.Controls.Add(Me.Label28)
        Me.tabGeneral.Controls.Add(Me.Label27)
        Me.tabGeneral.Controls.Add(Me.Label2)
        Me.tabGeneral.Controls.Add(Me.txtCodigoPostal)
        Me.tabGeneral.Controls.Add(Me.Label4)
        Me.tabGeneral.Controls.Add(Me.boxTiposDomicilios)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Controls.Add(Me.txtDireccion)
        Me.tabGeneral.Size = New System.Drawing.Size(488, 270)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(70, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Tipo:"
        '
        'boxTiposDomicilios
        '
        Me.boxTiposDomicilios.BackColor = System.Drawing.Color.White
        Me.boxTiposDomicilios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposDomicilios.EsRequerido = True
        Me.boxTiposDomicilios.FormattingEnabled = True
        Me.boxTiposDomicilios.Location = New System.Drawing.Point(104, 54)
        Me.boxTiposDomicilios.ModoBusqueda = False
        Me.boxTiposDomicilios.Name = "boxTiposDomicilios"
        Me.boxTiposDomicilios.Size = New System.Drawing.Size(262, 21)
        Me.boxTiposDomicilios.TabIndex = 1
        Me.boxTiposDomicilios.TablaCampo = Nothing
        Me.boxTiposDomicilios.TablaNombre = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(46, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Dirección:"
        '
        'txtDireccion
        '
        Me.txtDireccion.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtDireccion.Border.Class = "TextBoxBorder"
        Me.txtDireccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDireccion.ButtonCustom.Image = CType(resources.GetObject("txtDireccion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtDireccion.ButtonCustom.Visible = True
        Me.txtDireccion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDireccion.EsRequerido = True
        Me.txtDireccion.Location = New System.Drawing.Point(104, 82)
        Me.txtDireccion.MinLength = 0
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(370, 22)
        Me.txtDireccion.SoloNumeros = False
        Me.txtDireccion.TabIndex = 2
        Me.txtDireccion.TablaCampo = "DIRECCION"
        Me.txtDireccion.TablaNombre = "EXPEDIENTESDOMICILIOS"
        Me.txtDireccion.TipoBuscador = NetComponentes.NetTextBox.Identificador.ID
        Me.txtDireccion.UsaMenuContextual = True
        Me.txtDireccion.ValidarCampoClave = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(37, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Cod. Postal:"
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtCodigoPostal.Border.Class = "TextBoxBorder"
        Me.txtCodigoPostal.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCodigoPostal.ButtonCustom.Image = CType(resources.GetObject("txtCodigoPostal.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtCodigoPostal.ButtonCustom.Visible = True
        Me.txtCodigoPostal.EsRequerido = False
        Me.txtCodigoPostal.Location = New System.Drawing.Point(104, 110)
        Me.txtCodigoPostal.MinLength = 0
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(157, 22)
        Me.txtCodigoPostal.SoloNumeros = False
        Me.txtCodigoPostal.TabIndex = 3
        Me.txtCodigoPostal.TablaCampo = "CODIGOPOSTAL"
        Me.txtCodigoPostal.TablaNombre = "EXPEDIENTESDOMICILIOS"
        Me.txtCodigoPostal.TipoBuscador = NetComponentes.NetTextBox.Identificador.ID
        Me.txtCodigoPostal.UsaMenuContextual = True
        Me.txtCodigoPostal.ValidarCampoClave = False
        '
        'txtLocalidad
        '
        '
        '
        '
        Me.txtLocalidad.Border.Class = "TextBoxBorder"
        Me.txtLocalidad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLocalidad.ButtonCustom.Image = CType(resources.GetObject("txtLocalidad.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtLocalidad.ButtonCustom.Visible = True
        Me.txtLocalidad.EsRequerido = False
        Me.txtLocalidad.Location = New System.Drawing.Point(103, 192)
        Me.txtLocalidad.MinLength = 0
        Me.txtLocalidad.Name = "txtLocalidad"
        Me.txtLocalidad.Size = New System.Drawing.Size(263, 22)
        Me.txtLocalidad.SoloNumeros = False
        Me.txtLocalidad.TabIndex = 6
        Me.txtLocalidad.TablaCampo = "LOCALIDAD"
        Me.txtLocalidad.TablaNombre = "EXPEDIENTESDOMICILIOS"
        Me.txtLocalidad.TipoBuscador = NetComponentes.NetTextBox.Identificador.ID
        Me.txtLocalidad.UsaMenuContextual = False
        Me.txtLocalidad.ValidarCampoClave = False
        '
        'txtCiudad
        '
        '
        '
        '
        Me.txtCiudad.Border.Class = "TextBoxBorder"
        Me.txtCiudad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCiudad.ButtonCustom.Image = CType(resources.GetObject("txtCiudad.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtCiudad.ButtonCustom.Visible = True
        Me.txtCiudad.EsRequerido = False
        Me.txtCiudad.Location = New System.Drawing.Point(104, 166)
        Me.txtCiudad.MinLength = 0
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Size = New System.Drawing.Size(262, 22)
        Me.txtCiudad.SoloNumeros = False
        Me.txtCiudad.TabIndex = 5
        Me.txtCiudad.TablaCampo = "CIUDAD"
        Me.txtCiudad.TablaNombre = "EXPEDIENTESDOMICILIOS"
        Me.txtCiudad.TipoBuscador = NetComponentes.NetTextBox.Identificador.ID
        Me.txtCiudad.UsaMenuContextual = False
        Me.txtCiudad.ValidarCampoClave = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(14, 194)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 13)
        Me.Label29.TabIndex = 94
        Me.Label29.Text = "Localidad/Barrio:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(58, 166)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 13)
        Me.Label28.TabIndex = 93
        Me.Label28.Text = "Ciudad:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(47, 138)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 13)
        Me.Label27.TabIndex = 92
        Me.Label27.Text = "Provincia:"
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.Controls.Add(Me.btnCopiarDireccion)
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.Location = New System.Drawing.Point(3, 3)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(482, 25)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar2.TabIndex = 98
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'btnCopiarDireccion
        '
        Me.btnCopiarDireccion.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCopiarDireccion.Bloqueado = False
        Me.btnCopiarDireccion.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnCopiarDireccion.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCopiarDireccion.FocusCuesEnabled = False
        Me.btnCopiarDireccion.Image = CType(resources.GetObject("btnCopiarDireccion.Image"), System.Drawing.Image)
        Me.btnCopiarDireccion.Location = New System.Drawing.Point(0, 0)
        Me.btnCopiarDireccion.Name = "btnCopiarDireccion"
        Me.btnCopiarDireccion.PermisoIdentificador = NetComponentes.NetButton.Identificador.ID
        Me.btnCopiarDireccion.ProcesoNombre = "btnCopiarDireccion"
        Me.btnCopiarDireccion.Size = New System.Drawing.Size(30, 25)
        Me.btnCopiarDireccion.TabIndex = 34
        Me.btnCopiarDireccion.TeclaAbreviada = Nothing
        '
        'txtParte
        '
        Me.txtParte.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtParte.Location = New System.Drawing.Point(3, 28)
        Me.txtParte.Name = "txtParte"
        Me.txtParte.ReadOnly = True
        Me.txtParte.Size = New System.Drawing.Size(482, 20)
        Me.txtParte.TabIndex = 99
        '
        'boxProvincias
        '
        Me.boxProvincias.BackColor = System.Drawing.SystemColors.Window
        '
        '
        '
        Me.boxProvincias.BackgroundStyle.Class = "TextBoxBorder"
        Me.boxProvincias.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.boxProvincias.ButtonClear.Image = CType(resources.GetObject("boxTiposProcesos.ButtonClear.Image"), System.Drawing.Image)
        Me.boxProvincias.ButtonClear.Visible = True
        '
        '
        '
        Me.boxProvincias.ButtonCustom.DisplayPosition = -1
        Me.boxProvincias.ButtonCustom.Image = CType(resources.GetObject("boxTiposProcesos.ButtonCustom.Image"), System.Drawing.Image)
        Me.boxProvincias.ButtonCustom.Visible = True
        '
        '
        '
        Me.boxProvincias.ButtonDropDown.Visible = True
        Me.boxProvincias.KeyboardSearchNoSelectionAllowed = False
        Me.boxProvincias.Location = New System.Drawing.Point(104, 137)
        Me.boxProvincias.Name = "boxProvincias"
        Me.boxProvincias.Size = New System.Drawing.Size(370, 23)
        Me.boxProvincias.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.boxProvincias.TabIndex = 100
        '
        'frmExpedientesDomicilios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 374)
        Me.Name = "frmExpedientesDomicilios"
        Me.Text = "frmExpedientesDomicilios"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents boxTiposDomicilios As NetComponentes.NetComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDireccion As NetComponentes.NetTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCodigoPostal As NetComponentes.NetTextBox
    Friend WithEvents txtLocalidad As NetComponentes.NetTextBox
    Friend WithEvents txtCiudad As NetComponentes.NetTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtParte As System.Windows.Forms.TextBox
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Public WithEvents btnCopiarDireccion As NetComponentes.NetButton
    Friend WithEvents boxProvincias As DevComponents.DotNetBar.Controls.ComboTree
End Class
