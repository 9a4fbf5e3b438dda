<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalendarioEvento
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalendarioEvento))
    Me.Label1 = New System.Windows.Forms.Label
    Me.txtEvento = New NetComponentes.NetTextBox(Me.components)
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.dateFechaInicio = New System.Windows.Forms.DateTimePicker
    Me.Label4 = New System.Windows.Forms.Label
    Me.dateFechaFin = New System.Windows.Forms.DateTimePicker
    Me.boxHoraInicio = New NetComponentes.NetComboBox(Me.components)
    Me.boxHoraFin = New NetComponentes.NetComboBox(Me.components)
    Me.Label5 = New System.Windows.Forms.Label
    Me.txtPathArchivo = New NetComponentes.NetTextBoxSearch(Me.components)
    Me.Label7 = New System.Windows.Forms.Label
    Me.boxEstados = New NetComponentes.NetComboBox(Me.components)
    Me.boxImportancia = New NetComponentes.NetComboBox(Me.components)
    Me.Label8 = New System.Windows.Forms.Label
    Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
    Me.panelFecha = New System.Windows.Forms.Panel
    Me.chekDiaCompleto = New System.Windows.Forms.CheckBox
    Me.txtDescripcion = New System.Windows.Forms.RichTextBox
    Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
    Me.NetArchivos = New NetComponentes.NetManejodeArchivos(Me.components)
    Me.panelCuerpo = New System.Windows.Forms.Panel
    Me.btnVerArchivo = New NetComponentes.NetButton(Me.components)
    Me.panelAdjuntoBlob = New System.Windows.Forms.GroupBox
    Me.btnVerAdjuntoBlob = New NetComponentes.NetButton(Me.components)
    Me.txtArchivoBlob = New NetComponentes.NetTextBoxSearch(Me.components)
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.lblAdvertencia = New System.Windows.Forms.Label
    Me.panelAdjuntoFisico = New System.Windows.Forms.GroupBox
    Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
    CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Bar1.SuspendLayout()
    Me.tabGeneral.SuspendLayout()
    CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPathArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.panelFecha.SuspendLayout()
    Me.panelCuerpo.SuspendLayout()
    Me.panelAdjuntoBlob.SuspendLayout()
    CType(Me.txtArchivoBlob, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.panelAdjuntoFisico.SuspendLayout()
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
    Me.Bar1.Size = New System.Drawing.Size(508, 50)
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
    Me.tabFicha2.Size = New System.Drawing.Size(582, 429)
    '
    'tabGeneral
    '
    Me.tabGeneral.Controls.Add(Me.panelAdjuntoFisico)
    Me.tabGeneral.Controls.Add(Me.panelAdjuntoBlob)
    Me.tabGeneral.Controls.Add(Me.panelCuerpo)
    Me.tabGeneral.Controls.Add(Me.panelFecha)
    Me.tabGeneral.Size = New System.Drawing.Size(494, 467)
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(18, 6)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(44, 13)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "Evento:"
    '
    'txtEvento
    '
    Me.txtEvento.ArchivoFiltro = Nothing
    Me.txtEvento.Border.Class = "TextBoxBorder"
    Me.txtEvento.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
    Me.txtEvento.ButtonCustom.Image = CType(resources.GetObject("txtEvento.ButtonCustom.Image"), System.Drawing.Image)
    Me.txtEvento.ButtonCustom.Visible = True
    Me.txtEvento.EsRequerido = True
    Me.txtEvento.Location = New System.Drawing.Point(63, 6)
    Me.txtEvento.MinLength = 0
    Me.txtEvento.Name = "txtEvento"
    Me.txtEvento.Size = New System.Drawing.Size(381, 22)
    Me.txtEvento.SoloNumeros = False
    Me.txtEvento.TabIndex = 1
    Me.txtEvento.TablaCampo = Nothing
    Me.txtEvento.TablaNombre = Nothing
    Me.txtEvento.TipoBuscador = NetComponentes.NetTextBox.Identificador.Ninguno
    Me.txtEvento.UsaMenuContextual = False
    Me.txtEvento.ValidarCampoClave = False
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(0, 58)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(66, 13)
    Me.Label2.TabIndex = 2
    Me.Label2.Text = "Descripción:"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(29, 58)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(35, 13)
    Me.Label3.TabIndex = 4
    Me.Label3.Text = "Inicio:"
    '
    'dateFechaInicio
    '
    Me.dateFechaInicio.Location = New System.Drawing.Point(65, 58)
    Me.dateFechaInicio.Name = "dateFechaInicio"
    Me.dateFechaInicio.Size = New System.Drawing.Size(210, 20)
    Me.dateFechaInicio.TabIndex = 6
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Location = New System.Drawing.Point(40, 83)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(24, 13)
    Me.Label4.TabIndex = 7
    Me.Label4.Text = "Fin:"
    '
    'dateFechaFin
    '
    Me.dateFechaFin.Location = New System.Drawing.Point(65, 83)
    Me.dateFechaFin.Name = "dateFechaFin"
    Me.dateFechaFin.Size = New System.Drawing.Size(210, 20)
    Me.dateFechaFin.TabIndex = 8
    '
    'boxHoraInicio
    '
    Me.boxHoraInicio.EsRequerido = False
    Me.boxHoraInicio.FormattingEnabled = True
    Me.boxHoraInicio.Location = New System.Drawing.Point(280, 58)
    Me.boxHoraInicio.ModoBusqueda = False
    Me.boxHoraInicio.Name = "boxHoraInicio"
    Me.boxHoraInicio.Size = New System.Drawing.Size(165, 21)
    Me.boxHoraInicio.TabIndex = 9
    Me.boxHoraInicio.TablaCampo = Nothing
    Me.boxHoraInicio.TablaNombre = Nothing
    '
    'boxHoraFin
    '
    Me.boxHoraFin.EsRequerido = False
    Me.boxHoraFin.FormattingEnabled = True
    Me.boxHoraFin.Location = New System.Drawing.Point(280, 83)
    Me.boxHoraFin.ModoBusqueda = False
    Me.boxHoraFin.Name = "boxHoraFin"
    Me.boxHoraFin.Size = New System.Drawing.Size(164, 21)
    Me.boxHoraFin.TabIndex = 10
    Me.boxHoraFin.TablaCampo = Nothing
    Me.boxHoraFin.TablaNombre = Nothing
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(362, 38)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(65, 13)
    Me.Label5.TabIndex = 12
    Me.Label5.Text = "Todo el día:"
    '
    'txtPathArchivo
    '
    Me.txtPathArchivo.ArchivoFiltro = Nothing
    Me.txtPathArchivo.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.Ninguno
    Me.txtPathArchivo.Enabled = False
    Me.txtPathArchivo.EsRequerido = False
    Me.txtPathArchivo.Location = New System.Drawing.Point(10, 25)
    Me.txtPathArchivo.Name = "txtPathArchivo"
    Me.txtPathArchivo.Size = New System.Drawing.Size(409, 20)
    Me.txtPathArchivo.SoloMayusculas = False
    Me.txtPathArchivo.SoloNumeros = False
    Me.txtPathArchivo.TabIndex = 46
    Me.txtPathArchivo.TablaCampo = Nothing
    Me.txtPathArchivo.TablaNombre = Nothing
    Me.txtPathArchivo.TabStop = False
    Me.txtPathArchivo.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.ManejoArchivos
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(22, 6)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(43, 13)
    Me.Label7.TabIndex = 47
    Me.Label7.Text = "Estado:"
    '
    'boxEstados
    '
    Me.boxEstados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.boxEstados.EsRequerido = True
    Me.boxEstados.FormattingEnabled = True
    Me.boxEstados.Location = New System.Drawing.Point(66, 3)
    Me.boxEstados.ModoBusqueda = False
    Me.boxEstados.Name = "boxEstados"
    Me.boxEstados.Size = New System.Drawing.Size(210, 21)
    Me.boxEstados.TabIndex = 48
    Me.boxEstados.TablaCampo = Nothing
    Me.boxEstados.TablaNombre = Nothing
    '
    'boxImportancia
    '
    Me.boxImportancia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.boxImportancia.EsRequerido = True
    Me.boxImportancia.FormattingEnabled = True
    Me.boxImportancia.Location = New System.Drawing.Point(66, 30)
    Me.boxImportancia.ModoBusqueda = False
    Me.boxImportancia.Name = "boxImportancia"
    Me.boxImportancia.Size = New System.Drawing.Size(210, 21)
    Me.boxImportancia.TabIndex = 50
    Me.boxImportancia.TablaCampo = Nothing
    Me.boxImportancia.TablaNombre = Nothing
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Location = New System.Drawing.Point(0, 33)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(65, 13)
    Me.Label8.TabIndex = 49
    Me.Label8.Text = "Importancia:"
    '
    'NetBDAdaptador
    '
    Me.NetBDAdaptador.StringConexion = Nothing
    Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL
    '
    'panelFecha
    '
    Me.panelFecha.Controls.Add(Me.chekDiaCompleto)
    Me.panelFecha.Controls.Add(Me.dateFechaInicio)
    Me.panelFecha.Controls.Add(Me.Label3)
    Me.panelFecha.Controls.Add(Me.Label4)
    Me.panelFecha.Controls.Add(Me.dateFechaFin)
    Me.panelFecha.Controls.Add(Me.boxHoraInicio)
    Me.panelFecha.Controls.Add(Me.boxHoraFin)
    Me.panelFecha.Controls.Add(Me.Label5)
    Me.panelFecha.Controls.Add(Me.txtEvento)
    Me.panelFecha.Controls.Add(Me.Label1)
    Me.panelFecha.Location = New System.Drawing.Point(7, 6)
    Me.panelFecha.Name = "panelFecha"
    Me.panelFecha.Size = New System.Drawing.Size(467, 108)
    Me.panelFecha.TabIndex = 52
    '
    'chekDiaCompleto
    '
    Me.chekDiaCompleto.AutoSize = True
    Me.chekDiaCompleto.Location = New System.Drawing.Point(429, 37)
    Me.chekDiaCompleto.Name = "chekDiaCompleto"
    Me.chekDiaCompleto.Size = New System.Drawing.Size(15, 14)
    Me.chekDiaCompleto.TabIndex = 13
    Me.chekDiaCompleto.UseVisualStyleBackColor = True
    '
    'txtDescripcion
    '
    Me.txtDescripcion.Location = New System.Drawing.Point(66, 57)
    Me.txtDescripcion.Name = "txtDescripcion"
    Me.txtDescripcion.Size = New System.Drawing.Size(380, 101)
    Me.txtDescripcion.TabIndex = 53
    Me.txtDescripcion.Text = ""
    '
    'NetBDStr
    '
    '
    'panelCuerpo
    '
    Me.panelCuerpo.Controls.Add(Me.boxEstados)
    Me.panelCuerpo.Controls.Add(Me.txtDescripcion)
    Me.panelCuerpo.Controls.Add(Me.Label2)
    Me.panelCuerpo.Controls.Add(Me.boxImportancia)
    Me.panelCuerpo.Controls.Add(Me.Label8)
    Me.panelCuerpo.Controls.Add(Me.Label7)
    Me.panelCuerpo.Location = New System.Drawing.Point(7, 118)
    Me.panelCuerpo.Name = "panelCuerpo"
    Me.panelCuerpo.Size = New System.Drawing.Size(467, 161)
    Me.panelCuerpo.TabIndex = 54
    '
    'btnVerArchivo
    '
    Me.btnVerArchivo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnVerArchivo.Bloqueado = False
    Me.btnVerArchivo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnVerArchivo.Image = CType(resources.GetObject("btnVerArchivo.Image"), System.Drawing.Image)
    Me.btnVerArchivo.Location = New System.Drawing.Point(418, 25)
    Me.btnVerArchivo.Name = "btnVerArchivo"
    Me.btnVerArchivo.PermisoIdentificador = NetComponentes.NetButton.Identificador.Imprimir
    Me.btnVerArchivo.ProcesoNombre = "btnVerArchivo"
    Me.btnVerArchivo.Size = New System.Drawing.Size(28, 20)
    Me.btnVerArchivo.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
    Me.btnVerArchivo.TabIndex = 82
    Me.btnVerArchivo.TeclaAbreviada = Nothing
    '
    'panelAdjuntoBlob
    '
    Me.panelAdjuntoBlob.Controls.Add(Me.btnVerAdjuntoBlob)
    Me.panelAdjuntoBlob.Controls.Add(Me.txtArchivoBlob)
    Me.panelAdjuntoBlob.Controls.Add(Me.Panel1)
    Me.panelAdjuntoBlob.Location = New System.Drawing.Point(8, 282)
    Me.panelAdjuntoBlob.Name = "panelAdjuntoBlob"
    Me.panelAdjuntoBlob.Size = New System.Drawing.Size(465, 83)
    Me.panelAdjuntoBlob.TabIndex = 55
    Me.panelAdjuntoBlob.TabStop = False
    Me.panelAdjuntoBlob.Text = "Archivo en la base"
    '
    'btnVerAdjuntoBlob
    '
    Me.btnVerAdjuntoBlob.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnVerAdjuntoBlob.Bloqueado = False
    Me.btnVerAdjuntoBlob.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
    Me.btnVerAdjuntoBlob.Image = CType(resources.GetObject("btnVerAdjuntoBlob.Image"), System.Drawing.Image)
    Me.btnVerAdjuntoBlob.Location = New System.Drawing.Point(416, 49)
    Me.btnVerAdjuntoBlob.Name = "btnVerAdjuntoBlob"
    Me.btnVerAdjuntoBlob.PermisoIdentificador = NetComponentes.NetButton.Identificador.Imprimir
    Me.btnVerAdjuntoBlob.ProcesoNombre = "btnVerAdjuntoBlob"
    Me.btnVerAdjuntoBlob.Size = New System.Drawing.Size(28, 20)
    Me.btnVerAdjuntoBlob.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
    Me.btnVerAdjuntoBlob.TabIndex = 98
    Me.btnVerAdjuntoBlob.TeclaAbreviada = Nothing
    '
    'txtArchivoBlob
    '
    Me.txtArchivoBlob.ArchivoFiltro = resources.GetString("txtArchivoBlob.ArchivoFiltro")
    Me.txtArchivoBlob.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.Ninguno
    Me.txtArchivoBlob.EsRequerido = False
    Me.txtArchivoBlob.Location = New System.Drawing.Point(9, 49)
    Me.txtArchivoBlob.Name = "txtArchivoBlob"
    Me.txtArchivoBlob.Size = New System.Drawing.Size(409, 20)
    Me.txtArchivoBlob.SoloMayusculas = False
    Me.txtArchivoBlob.SoloNumeros = False
    Me.txtArchivoBlob.TabIndex = 97
    Me.txtArchivoBlob.TablaCampo = Nothing
    Me.txtArchivoBlob.TablaNombre = Nothing
    Me.txtArchivoBlob.TabStop = False
    Me.txtArchivoBlob.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.ManejoArchivos
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Panel1.Controls.Add(Me.PictureBox1)
    Me.Panel1.Controls.Add(Me.lblAdvertencia)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel1.Location = New System.Drawing.Point(3, 16)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(459, 27)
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
    'panelAdjuntoFisico
    '
    Me.panelAdjuntoFisico.Controls.Add(Me.txtPathArchivo)
    Me.panelAdjuntoFisico.Controls.Add(Me.btnVerArchivo)
    Me.panelAdjuntoFisico.Location = New System.Drawing.Point(7, 368)
    Me.panelAdjuntoFisico.Name = "panelAdjuntoFisico"
    Me.panelAdjuntoFisico.Size = New System.Drawing.Size(466, 58)
    Me.panelAdjuntoFisico.TabIndex = 98
    Me.panelAdjuntoFisico.TabStop = False
    Me.panelAdjuntoFisico.Text = "Archivo físico"
    '
    'SaveFileDialog
    '
    '
    'frmCalendarioEvento
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(508, 571)
    Me.Name = "frmCalendarioEvento"
    Me.Text = "frmCalendarioEvento"
    CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Bar1.ResumeLayout(False)
    Me.tabGeneral.ResumeLayout(False)
    CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPathArchivo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.panelFecha.ResumeLayout(False)
    Me.panelFecha.PerformLayout()
    Me.panelCuerpo.ResumeLayout(False)
    Me.panelCuerpo.PerformLayout()
    Me.panelAdjuntoBlob.ResumeLayout(False)
    CType(Me.txtArchivoBlob, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.panelAdjuntoFisico.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents txtEvento As NetComponentes.NetTextBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents dateFechaFin As System.Windows.Forms.DateTimePicker
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents dateFechaInicio As System.Windows.Forms.DateTimePicker
  Friend WithEvents boxHoraFin As NetComponentes.NetComboBox
  Friend WithEvents boxHoraInicio As NetComponentes.NetComboBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents txtPathArchivo As NetComponentes.NetTextBoxSearch
  Friend WithEvents boxEstados As NetComponentes.NetComboBox
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents boxImportancia As NetComponentes.NetComboBox
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
  Friend WithEvents panelFecha As System.Windows.Forms.Panel
  Friend WithEvents txtDescripcion As System.Windows.Forms.RichTextBox
  Friend WithEvents NetBDStr As NetComponentes.NetBDStr
  Friend WithEvents chekDiaCompleto As System.Windows.Forms.CheckBox
  Friend WithEvents NetArchivos As NetComponentes.NetManejodeArchivos
  Friend WithEvents panelCuerpo As System.Windows.Forms.Panel
  Friend WithEvents btnVerArchivo As NetComponentes.NetButton
  Friend WithEvents panelAdjuntoBlob As System.Windows.Forms.GroupBox
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents lblAdvertencia As System.Windows.Forms.Label
  Friend WithEvents panelAdjuntoFisico As System.Windows.Forms.GroupBox
  Friend WithEvents txtArchivoBlob As NetComponentes.NetTextBoxSearch
  Friend WithEvents btnVerAdjuntoBlob As NetComponentes.NetButton
  Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
End Class
