<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpedientesPruebasFechas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpedientesPruebasFechas))
        Me.dgPruebasFechas = New NetComponentes.NetDataGridView(Me.components)
        Me.imagen = New System.Windows.Forms.DataGridViewImageColumn()
        Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
        Me.Bar2 = New DevComponents.DotNetBar.Bar()
        Me.btnAgregar = New NetComponentes.NetButton(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chekAgendar = New System.Windows.Forms.CheckBox()
        Me.boxHoraInicio = New NetComponentes.NetComboBox(Me.components)
        Me.dateFecha = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabFicha2.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPruebasFechas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar2.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.Bar1.Size = New System.Drawing.Size(444, 50)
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
        Me.ImageList.Images.SetKeyName(16, "bell-icon.png")
        Me.ImageList.Images.SetKeyName(17, "cross-icon.png")
        Me.ImageList.Images.SetKeyName(18, "calendar-add-icon.png")
        Me.ImageList.Images.SetKeyName(19, "bell-add-icon.png")
        Me.ImageList.Images.SetKeyName(20, "data-chooser-icon.png")
        '
        'tabFicha2
        '
        Me.tabFicha2.Controls.Add(Me.Panel1)
        Me.tabFicha2.Controls.Add(Me.Bar2)
        Me.tabFicha2.Size = New System.Drawing.Size(430, 256)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.dgPruebasFechas)
        Me.tabGeneral.Size = New System.Drawing.Size(430, 256)
        '
        'dgPruebasFechas
        '
        Me.dgPruebasFechas.AllowUserToAddRows = False
        Me.dgPruebasFechas.AllowUserToDeleteRows = False
        Me.dgPruebasFechas.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgPruebasFechas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgPruebasFechas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPruebasFechas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagen})
        Me.dgPruebasFechas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgPruebasFechas.Location = New System.Drawing.Point(3, 3)
        Me.dgPruebasFechas.MultiSelect = False
        Me.dgPruebasFechas.Name = "dgPruebasFechas"
        Me.dgPruebasFechas.ReadOnly = True
        Me.dgPruebasFechas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPruebasFechas.Size = New System.Drawing.Size(424, 250)
        Me.dgPruebasFechas.TabIndex = 19
        '
        'imagen
        '
        Me.imagen.HeaderText = ""
        Me.imagen.Image = CType(resources.GetObject("imagen.Image"), System.Drawing.Image)
        Me.imagen.Name = "imagen"
        Me.imagen.ReadOnly = True
        Me.imagen.Width = 50
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.Controls.Add(Me.btnAgregar)
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.Location = New System.Drawing.Point(0, 0)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(430, 25)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar2.TabIndex = 12
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'btnAgregar
        '
        Me.btnAgregar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAgregar.Bloqueado = False
        Me.btnAgregar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAgregar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAgregar.FocusCuesEnabled = False
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.Location = New System.Drawing.Point(0, 0)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Agregar
        Me.btnAgregar.ProcesoNombre = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(30, 25)
        Me.btnAgregar.TabIndex = 19
        Me.btnAgregar.TeclaAbreviada = Nothing
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chekAgendar)
        Me.Panel1.Controls.Add(Me.boxHoraInicio)
        Me.Panel1.Controls.Add(Me.dateFecha)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(430, 231)
        Me.Panel1.TabIndex = 13
        '
        'chekAgendar
        '
        Me.chekAgendar.AutoSize = True
        Me.chekAgendar.Location = New System.Drawing.Point(389, 35)
        Me.chekAgendar.Name = "chekAgendar"
        Me.chekAgendar.Size = New System.Drawing.Size(15, 14)
        Me.chekAgendar.TabIndex = 11
        Me.chekAgendar.UseVisualStyleBackColor = True
        '
        'boxHoraInicio
        '
        Me.boxHoraInicio.EsRequerido = False
        Me.boxHoraInicio.FormattingEnabled = True
        Me.boxHoraInicio.Location = New System.Drawing.Point(53, 58)
        Me.boxHoraInicio.ModoBusqueda = False
        Me.boxHoraInicio.Name = "boxHoraInicio"
        Me.boxHoraInicio.Size = New System.Drawing.Size(98, 21)
        Me.boxHoraInicio.TabIndex = 10
        Me.boxHoraInicio.TablaCampo = Nothing
        Me.boxHoraInicio.TablaNombre = Nothing
        '
        'dateFecha
        '
        Me.dateFecha.Location = New System.Drawing.Point(53, 32)
        Me.dateFecha.Name = "dateFecha"
        Me.dateFecha.Size = New System.Drawing.Size(252, 20)
        Me.dateFecha.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(336, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Agendar:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Hora:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Fecha:"
        '
        'frmExpedientesPruebasFechas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 360)
        Me.Name = "frmExpedientesPruebasFechas"
        Me.Text = "frmExpedientesPruebasFechas"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabFicha2.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPruebasFechas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgPruebasFechas As NetComponentes.NetDataGridView
    Friend WithEvents imagen As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents NetBDStr As NetComponentes.NetBDStr
    Public WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Public WithEvents btnAgregar As NetComponentes.NetButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chekAgendar As System.Windows.Forms.CheckBox
    Friend WithEvents boxHoraInicio As NetComponentes.NetComboBox
    Friend WithEvents dateFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
