<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTareasEdicion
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTareasEdicion))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.txtAsunto = New NetComponentes.NetTextBox(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.boxPrioridades = New NetComponentes.NetComboBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.boxEstados = New NetComponentes.NetComboBox(Me.components)
        Me.numHorasAsignadas = New NetComponentes.NetNumericUpDown(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.numPorcentajeRealizado = New NetComponentes.NetNumericUpDown(Me.components)
        Me.chekPrivada = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.dateFechaInicio = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.numHorasRealizadas = New NetComponentes.NetNumericUpDown(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.dateFechaFin = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtFacturacion = New NetComponentes.NetTextBox(Me.components)
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHorasAsignadas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPorcentajeRealizado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHorasRealizadas, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Bar1.Size = New System.Drawing.Size(603, 50)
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
        Me.ImageList.Images.SetKeyName(15, "participation-rate-icon.png")
        '
        'tabFicha2
        '
        Me.tabFicha2.Size = New System.Drawing.Size(582, 439)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.GroupBox2)
        Me.tabGeneral.Controls.Add(Me.txtDescripcion)
        Me.tabGeneral.Controls.Add(Me.txtAsunto)
        Me.tabGeneral.Controls.Add(Me.Label11)
        Me.tabGeneral.Controls.Add(Me.boxPrioridades)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Controls.Add(Me.Label7)
        Me.tabGeneral.Controls.Add(Me.boxEstados)
        Me.tabGeneral.Controls.Add(Me.numHorasAsignadas)
        Me.tabGeneral.Controls.Add(Me.Label2)
        Me.tabGeneral.Controls.Add(Me.numPorcentajeRealizado)
        Me.tabGeneral.Controls.Add(Me.chekPrivada)
        Me.tabGeneral.Controls.Add(Me.Label8)
        Me.tabGeneral.Controls.Add(Me.dateFechaInicio)
        Me.tabGeneral.Controls.Add(Me.Label6)
        Me.tabGeneral.Controls.Add(Me.Label10)
        Me.tabGeneral.Controls.Add(Me.numHorasRealizadas)
        Me.tabGeneral.Controls.Add(Me.Label3)
        Me.tabGeneral.Controls.Add(Me.Label5)
        Me.tabGeneral.Controls.Add(Me.GroupBox1)
        Me.tabGeneral.Controls.Add(Me.Label9)
        Me.tabGeneral.Controls.Add(Me.dateFechaFin)
        Me.tabGeneral.Controls.Add(Me.Label4)
        Me.tabGeneral.Controls.Add(Me.txtFacturacion)
        Me.tabGeneral.Size = New System.Drawing.Size(589, 595)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(13, 215)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(563, 12)
        Me.GroupBox2.TabIndex = 50
        Me.GroupBox2.TabStop = False
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDescripcion.ArchivoFiltro = Nothing
        '
        '
        '
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.ButtonCustom.Image = CType(resources.GetObject("txtDescripcion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtDescripcion.ButtonCustom.Visible = True
        Me.txtDescripcion.EsRequerido = False
        Me.txtDescripcion.Location = New System.Drawing.Point(15, 248)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(551, 913)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 41
        Me.txtDescripcion.TablaCampo = Nothing
        Me.txtDescripcion.TablaNombre = Nothing
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Ninguno
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'txtAsunto
        '
        Me.txtAsunto.ArchivoFiltro = Nothing
        '
        '
        '
        Me.txtAsunto.Border.Class = "TextBoxBorder"
        Me.txtAsunto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAsunto.ButtonCustom.Image = CType(resources.GetObject("txtAsunto.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtAsunto.ButtonCustom.Visible = True
        Me.txtAsunto.EsRequerido = True
        Me.txtAsunto.Location = New System.Drawing.Point(63, 31)
        Me.txtAsunto.MinLength = 0
        Me.txtAsunto.Name = "txtAsunto"
        Me.txtAsunto.Size = New System.Drawing.Size(503, 22)
        Me.txtAsunto.SoloNumeros = False
        Me.txtAsunto.TabIndex = 29
        Me.txtAsunto.TablaCampo = Nothing
        Me.txtAsunto.TablaNombre = Nothing
        Me.txtAsunto.TipoBuscador = NetComponentes.NetTextBox.Identificador.Ninguno
        Me.txtAsunto.UsaMenuContextual = False
        Me.txtAsunto.ValidarCampoClave = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 230)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 13)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "Descripción:"
        '
        'boxPrioridades
        '
        Me.boxPrioridades.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPrioridades.EsRequerido = False
        Me.boxPrioridades.FormattingEnabled = True
        Me.boxPrioridades.Location = New System.Drawing.Point(344, 87)
        Me.boxPrioridades.ModoBusqueda = False
        Me.boxPrioridades.Name = "boxPrioridades"
        Me.boxPrioridades.Size = New System.Drawing.Size(89, 21)
        Me.boxPrioridades.TabIndex = 49
        Me.boxPrioridades.TablaCampo = Nothing
        Me.boxPrioridades.TablaNombre = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Asunto:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(37, 133)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Horas asignadas:"
        '
        'boxEstados
        '
        Me.boxEstados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxEstados.EsRequerido = False
        Me.boxEstados.FormattingEnabled = True
        Me.boxEstados.Location = New System.Drawing.Point(344, 62)
        Me.boxEstados.ModoBusqueda = False
        Me.boxEstados.Name = "boxEstados"
        Me.boxEstados.Size = New System.Drawing.Size(222, 21)
        Me.boxEstados.TabIndex = 48
        Me.boxEstados.TablaCampo = Nothing
        Me.boxEstados.TablaNombre = Nothing
        '
        'numHorasAsignadas
        '
        Me.numHorasAsignadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHorasAsignadas.Location = New System.Drawing.Point(127, 132)
        Me.numHorasAsignadas.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numHorasAsignadas.Name = "numHorasAsignadas"
        Me.numHorasAsignadas.Size = New System.Drawing.Size(98, 22)
        Me.numHorasAsignadas.SoloNumeros = True
        Me.numHorasAsignadas.TabIndex = 35
        Me.numHorasAsignadas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Inicio:"
        '
        'numPorcentajeRealizado
        '
        Me.numPorcentajeRealizado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPorcentajeRealizado.Location = New System.Drawing.Point(127, 188)
        Me.numPorcentajeRealizado.Name = "numPorcentajeRealizado"
        Me.numPorcentajeRealizado.Size = New System.Drawing.Size(98, 22)
        Me.numPorcentajeRealizado.SoloNumeros = True
        Me.numPorcentajeRealizado.TabIndex = 38
        Me.numPorcentajeRealizado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chekPrivada
        '
        Me.chekPrivada.AutoSize = True
        Me.chekPrivada.Location = New System.Drawing.Point(551, 10)
        Me.chekPrivada.Name = "chekPrivada"
        Me.chekPrivada.Size = New System.Drawing.Size(15, 14)
        Me.chekPrivada.TabIndex = 28
        Me.chekPrivada.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(37, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Horas realizadas:"
        '
        'dateFechaInicio
        '
        Me.dateFechaInicio.Location = New System.Drawing.Point(63, 61)
        Me.dateFechaInicio.Name = "dateFechaInicio"
        Me.dateFechaInicio.Size = New System.Drawing.Size(212, 20)
        Me.dateFechaInicio.TabIndex = 31
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(56, 191)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "% Realizado:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(506, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Privada:"
        '
        'numHorasRealizadas
        '
        Me.numHorasRealizadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHorasRealizadas.Location = New System.Drawing.Point(127, 160)
        Me.numHorasRealizadas.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numHorasRealizadas.Name = "numHorasRealizadas"
        Me.numHorasRealizadas.Size = New System.Drawing.Size(98, 22)
        Me.numHorasRealizadas.SoloNumeros = True
        Me.numHorasRealizadas.TabIndex = 37
        Me.numHorasRealizadas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Fin:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(294, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Prioridad:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(13, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(563, 12)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(252, 134)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 13)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Facturación:"
        '
        'dateFechaFin
        '
        Me.dateFechaFin.Location = New System.Drawing.Point(63, 87)
        Me.dateFechaFin.Name = "dateFechaFin"
        Me.dateFechaFin.Size = New System.Drawing.Size(212, 20)
        Me.dateFechaFin.TabIndex = 32
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(302, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Estado:"
        '
        'txtFacturacion
        '
        Me.txtFacturacion.ArchivoFiltro = Nothing
        '
        '
        '
        Me.txtFacturacion.Border.Class = "TextBoxBorder"
        Me.txtFacturacion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFacturacion.ButtonCustom.Image = CType(resources.GetObject("txtFacturacion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtFacturacion.ButtonCustom.Visible = True
        Me.txtFacturacion.EsRequerido = False
        Me.txtFacturacion.Location = New System.Drawing.Point(318, 132)
        Me.txtFacturacion.MinLength = 0
        Me.txtFacturacion.Multiline = True
        Me.txtFacturacion.Name = "txtFacturacion"
        Me.txtFacturacion.Size = New System.Drawing.Size(248, 78)
        Me.txtFacturacion.SoloNumeros = False
        Me.txtFacturacion.TabIndex = 40
        Me.txtFacturacion.TablaCampo = Nothing
        Me.txtFacturacion.TablaNombre = Nothing
        Me.txtFacturacion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Ninguno
        Me.txtFacturacion.UsaMenuContextual = False
        Me.txtFacturacion.ValidarCampoClave = False
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
        '
        'frmTareasEdicion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 699)
        Me.Name = "frmTareasEdicion"
        Me.Text = "frmTareasEdicion"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHorasAsignadas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPorcentajeRealizado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHorasRealizadas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents txtAsunto As NetComponentes.NetTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents boxPrioridades As NetComponentes.NetComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents boxEstados As NetComponentes.NetComboBox
    Friend WithEvents numHorasAsignadas As NetComponentes.NetNumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numPorcentajeRealizado As NetComponentes.NetNumericUpDown
    Friend WithEvents chekPrivada As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dateFechaInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numHorasRealizadas As NetComponentes.NetNumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dateFechaFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtFacturacion As NetComponentes.NetTextBox
    Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
End Class
