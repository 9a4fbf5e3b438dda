<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpedientesTareasFiltros
    Inherits torrotia.frmVALVONIAFiltro

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpedientesTareasFiltros))
        Me.boxPrioridades = New NetComponentes.NetComboBox(Me.components)
        Me.boxEstados = New NetComponentes.NetComboBox(Me.components)
        Me.checkEstado = New System.Windows.Forms.CheckBox()
        Me.checkPrioridad = New System.Windows.Forms.CheckBox()
        Me.checkFechaInicio = New System.Windows.Forms.CheckBox()
        Me.dsFormExpedientesTareas = New torrotia.dsExpedientesTareas()
        Me.checkAsunto = New System.Windows.Forms.CheckBox()
        Me.checkDescripcion = New System.Windows.Forms.CheckBox()
        Me.txtAsunto = New NetComponentes.NetTextBox(Me.components)
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
        Me.buttonResumido = New System.Windows.Forms.RadioButton()
        Me.buttonDetallado = New System.Windows.Forms.RadioButton()
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabVALVONIA.SuspendLayout()
        CType(Me.dsFormExpedientesTareas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(433, 50)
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
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnGuardar.Text = "&Guardar"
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
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.buttonDetallado)
        Me.tabGeneral.Controls.Add(Me.buttonResumido)
        Me.tabGeneral.Controls.Add(Me.txtDescripcion)
        Me.tabGeneral.Controls.Add(Me.txtAsunto)
        Me.tabGeneral.Controls.Add(Me.checkDescripcion)
        Me.tabGeneral.Controls.Add(Me.checkAsunto)
        Me.tabGeneral.Controls.Add(Me.checkFechaInicio)
        Me.tabGeneral.Controls.Add(Me.checkPrioridad)
        Me.tabGeneral.Controls.Add(Me.checkEstado)
        Me.tabGeneral.Controls.Add(Me.boxPrioridades)
        Me.tabGeneral.Controls.Add(Me.boxEstados)
        Me.tabGeneral.Size = New System.Drawing.Size(425, 332)
        Me.tabGeneral.Controls.SetChildIndex(Me.Label1, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.Label2, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.dateFechaFin, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.dateFechaInicio, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.Panel1, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.boxEstados, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.boxPrioridades, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.checkEstado, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.checkPrioridad, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.checkFechaInicio, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.checkAsunto, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.checkDescripcion, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.txtAsunto, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.txtDescripcion, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.buttonResumido, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.buttonDetallado, 0)
        '
        'tabFicha2
        '
        Me.tabFicha2.Size = New System.Drawing.Size(373, 420)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(3, 295)
        Me.Panel1.Size = New System.Drawing.Size(419, 34)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(48, 297)
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 297)
        Me.Label1.Visible = False
        '
        'TabVALVONIA
        '
        Me.TabVALVONIA.Size = New System.Drawing.Size(433, 358)
        '
        'dateFechaFin
        '
        Me.dateFechaFin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dateFechaFin.Enabled = False
        Me.dateFechaFin.Location = New System.Drawing.Point(101, 293)
        Me.dateFechaFin.MinDate = New Date(2017, 5, 26, 17, 45, 19, 484)
        Me.dateFechaFin.Size = New System.Drawing.Size(211, 20)
        Me.dateFechaFin.Value = New Date(2017, 5, 26, 17, 45, 19, 484)
        Me.dateFechaFin.Visible = False
        '
        'dateFechaInicio
        '
        Me.dateFechaInicio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dateFechaInicio.Enabled = False
        Me.dateFechaInicio.Location = New System.Drawing.Point(118, 122)
        Me.dateFechaInicio.Size = New System.Drawing.Size(222, 20)
        Me.dateFechaInicio.Value = New Date(2017, 5, 26, 17, 45, 19, 484)
        '
        'btnAceptar
        '
        Me.btnAceptar.Size = New System.Drawing.Size(419, 34)
        '
        'boxPrioridades
        '
        Me.boxPrioridades.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPrioridades.Enabled = False
        Me.boxPrioridades.EsRequerido = False
        Me.boxPrioridades.FormattingEnabled = True
        Me.boxPrioridades.Location = New System.Drawing.Point(118, 173)
        Me.boxPrioridades.ModoBusqueda = False
        Me.boxPrioridades.Name = "boxPrioridades"
        Me.boxPrioridades.Size = New System.Drawing.Size(89, 21)
        Me.boxPrioridades.TabIndex = 29
        Me.boxPrioridades.TablaCampo = Nothing
        Me.boxPrioridades.TablaNombre = Nothing
        '
        'boxEstados
        '
        Me.boxEstados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxEstados.Enabled = False
        Me.boxEstados.EsRequerido = False
        Me.boxEstados.FormattingEnabled = True
        Me.boxEstados.Location = New System.Drawing.Point(118, 148)
        Me.boxEstados.ModoBusqueda = False
        Me.boxEstados.Name = "boxEstados"
        Me.boxEstados.Size = New System.Drawing.Size(222, 21)
        Me.boxEstados.TabIndex = 28
        Me.boxEstados.TablaCampo = Nothing
        Me.boxEstados.TablaNombre = Nothing
        '
        'checkEstado
        '
        Me.checkEstado.AutoSize = True
        Me.checkEstado.Location = New System.Drawing.Point(27, 149)
        Me.checkEstado.Name = "checkEstado"
        Me.checkEstado.Size = New System.Drawing.Size(62, 17)
        Me.checkEstado.TabIndex = 32
        Me.checkEstado.Text = "Estado:"
        Me.checkEstado.UseVisualStyleBackColor = True
        '
        'checkPrioridad
        '
        Me.checkPrioridad.AutoSize = True
        Me.checkPrioridad.Location = New System.Drawing.Point(27, 174)
        Me.checkPrioridad.Name = "checkPrioridad"
        Me.checkPrioridad.Size = New System.Drawing.Size(70, 17)
        Me.checkPrioridad.TabIndex = 33
        Me.checkPrioridad.Text = "Prioridad:"
        Me.checkPrioridad.UseVisualStyleBackColor = True
        '
        'checkFechaInicio
        '
        Me.checkFechaInicio.AutoSize = True
        Me.checkFechaInicio.Location = New System.Drawing.Point(27, 122)
        Me.checkFechaInicio.Name = "checkFechaInicio"
        Me.checkFechaInicio.Size = New System.Drawing.Size(86, 17)
        Me.checkFechaInicio.TabIndex = 34
        Me.checkFechaInicio.Text = "Fecha inicio:"
        Me.checkFechaInicio.UseVisualStyleBackColor = True
        '
        'dsFormExpedientesTareas
        '
        Me.dsFormExpedientesTareas.DataSetName = "dsExpedientesTareas"
        Me.dsFormExpedientesTareas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'checkAsunto
        '
        Me.checkAsunto.AutoSize = True
        Me.checkAsunto.Location = New System.Drawing.Point(27, 74)
        Me.checkAsunto.Name = "checkAsunto"
        Me.checkAsunto.Size = New System.Drawing.Size(62, 17)
        Me.checkAsunto.TabIndex = 36
        Me.checkAsunto.Text = "Asunto:"
        Me.checkAsunto.UseVisualStyleBackColor = True
        '
        'checkDescripcion
        '
        Me.checkDescripcion.AutoSize = True
        Me.checkDescripcion.Location = New System.Drawing.Point(27, 97)
        Me.checkDescripcion.Name = "checkDescripcion"
        Me.checkDescripcion.Size = New System.Drawing.Size(85, 17)
        Me.checkDescripcion.TabIndex = 37
        Me.checkDescripcion.Text = "Descripción:"
        Me.checkDescripcion.UseVisualStyleBackColor = True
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
        Me.txtAsunto.EsRequerido = False
        Me.txtAsunto.Location = New System.Drawing.Point(116, 69)
        Me.txtAsunto.MinLength = 0
        Me.txtAsunto.Name = "txtAsunto"
        Me.txtAsunto.Size = New System.Drawing.Size(300, 22)
        Me.txtAsunto.SoloNumeros = False
        Me.txtAsunto.TabIndex = 38
        Me.txtAsunto.TablaCampo = Nothing
        Me.txtAsunto.TablaNombre = Nothing
        Me.txtAsunto.TipoBuscador = NetComponentes.NetTextBox.Identificador.NoAsignado
        Me.txtAsunto.UsaMenuContextual = False
        Me.txtAsunto.ValidarCampoClave = False
        '
        'txtDescripcion
        '
        Me.txtDescripcion.ArchivoFiltro = Nothing
        '
        '
        '
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.ButtonCustom.Image = CType(resources.GetObject("txtDescripcion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtDescripcion.ButtonCustom.Visible = True
        Me.txtDescripcion.Enabled = False
        Me.txtDescripcion.EsRequerido = False
        Me.txtDescripcion.Location = New System.Drawing.Point(116, 94)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(300, 22)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 39
        Me.txtDescripcion.TablaCampo = Nothing
        Me.txtDescripcion.TablaNombre = Nothing
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.NoAsignado
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'buttonResumido
        '
        Me.buttonResumido.AutoSize = True
        Me.buttonResumido.Checked = True
        Me.buttonResumido.Location = New System.Drawing.Point(135, 30)
        Me.buttonResumido.Name = "buttonResumido"
        Me.buttonResumido.Size = New System.Drawing.Size(72, 17)
        Me.buttonResumido.TabIndex = 41
        Me.buttonResumido.TabStop = True
        Me.buttonResumido.Text = "Resumido"
        Me.buttonResumido.UseVisualStyleBackColor = True
        '
        'buttonDetallado
        '
        Me.buttonDetallado.AutoSize = True
        Me.buttonDetallado.Location = New System.Drawing.Point(232, 30)
        Me.buttonDetallado.Name = "buttonDetallado"
        Me.buttonDetallado.Size = New System.Drawing.Size(70, 17)
        Me.buttonDetallado.TabIndex = 42
        Me.buttonDetallado.Text = "Detallado"
        Me.buttonDetallado.UseVisualStyleBackColor = True
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.SqlServer
        '
        'frmExpedientesTareasFiltros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 430)
        Me.Name = "frmExpedientesTareasFiltros"
        Me.Text = "frmExpedientesTareasFiltros"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabVALVONIA.ResumeLayout(False)
        CType(Me.dsFormExpedientesTareas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents boxPrioridades As NetComponentes.NetComboBox
    Friend WithEvents boxEstados As NetComponentes.NetComboBox
    Friend WithEvents checkPrioridad As System.Windows.Forms.CheckBox
    Friend WithEvents checkEstado As System.Windows.Forms.CheckBox
    Friend WithEvents checkFechaInicio As System.Windows.Forms.CheckBox
    Friend WithEvents dsFormExpedientesTareas As dsExpedientesTareas

    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents txtAsunto As NetComponentes.NetTextBox
    Friend WithEvents checkDescripcion As System.Windows.Forms.CheckBox
    Friend WithEvents checkAsunto As System.Windows.Forms.CheckBox
    Friend WithEvents NetBDStr As NetComponentes.NetBDStr
    Friend WithEvents buttonDetallado As System.Windows.Forms.RadioButton
    Friend WithEvents buttonResumido As System.Windows.Forms.RadioButton
    Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
End Class
