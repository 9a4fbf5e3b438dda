<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpedientesPartes
    Inherits torrotia.frmVALVONIABase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpedientesPartes))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.boxTiposPartes = New NetComponentes.NetComboBox(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.dgBase = New NetComponentes.NetDataGridView(Me.components)
        Me.imagen = New System.Windows.Forms.DataGridViewImageColumn()
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.Bar2 = New DevComponents.DotNetBar.Bar()
        Me.btnAgregar = New NetComponentes.NetButton(Me.components)
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtObservaciones = New NetComponentes.NetTextBox(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Bar1.Size = New System.Drawing.Size(467, 50)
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
        Me.ImageList.Images.SetKeyName(16, "bullet-white-icon.png")
        Me.ImageList.Images.SetKeyName(17, "medal-gold-3-icon.png")
        '
        'tabFicha2
        '
        Me.tabFicha2.Size = New System.Drawing.Size(582, 429)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.SplitContainer1)
        Me.tabGeneral.Size = New System.Drawing.Size(453, 301)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Parte:"
        '
        'boxTiposPartes
        '
        Me.boxTiposPartes.BackColor = System.Drawing.Color.White
        Me.boxTiposPartes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposPartes.EsRequerido = False
        Me.boxTiposPartes.FormattingEnabled = True
        Me.boxTiposPartes.Location = New System.Drawing.Point(50, 12)
        Me.boxTiposPartes.ModoBusqueda = False
        Me.boxTiposPartes.Name = "boxTiposPartes"
        Me.boxTiposPartes.Size = New System.Drawing.Size(378, 21)
        Me.boxTiposPartes.TabIndex = 68
        Me.boxTiposPartes.TablaCampo = Nothing
        Me.boxTiposPartes.TablaNombre = Nothing
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgBase)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtBuscar)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Bar2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtObservaciones)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.boxTiposPartes)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Size = New System.Drawing.Size(447, 295)
        Me.SplitContainer1.SplitterDistance = 152
        Me.SplitContainer1.TabIndex = 70
        '
        'dgBase
        '
        Me.dgBase.AllowUserToAddRows = False
        Me.dgBase.AllowUserToDeleteRows = False
        Me.dgBase.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgBase.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgBase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBase.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagen})
        Me.dgBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBase.Location = New System.Drawing.Point(0, 45)
        Me.dgBase.MultiSelect = False
        Me.dgBase.Name = "dgBase"
        Me.dgBase.ReadOnly = True
        Me.dgBase.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBase.Size = New System.Drawing.Size(447, 107)
        Me.dgBase.TabIndex = 4
        '
        'imagen
        '
        Me.imagen.HeaderText = ""
        Me.imagen.Name = "imagen"
        Me.imagen.ReadOnly = True
        Me.imagen.Width = 50
        '
        'txtBuscar
        '
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.CodigoApellidoNombre
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(0, 25)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(447, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 3
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.Texto
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.Controls.Add(Me.btnAgregar)
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.Location = New System.Drawing.Point(0, 0)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(447, 25)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar2.TabIndex = 2
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'btnAgregar
        '
        Me.btnAgregar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAgregar.Bloqueado = False
        Me.btnAgregar.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnAgregar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAgregar.FocusCuesEnabled = False
        Me.btnAgregar.Location = New System.Drawing.Point(0, 0)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.PermisoIdentificador = NetComponentes.NetButton.Identificador.WriteData
        Me.btnAgregar.ProcesoNombre = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(30, 25)
        Me.btnAgregar.TabIndex = 19
        Me.btnAgregar.TeclaAbreviada = Nothing
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Observaciones:"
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
        Me.txtObservaciones.Location = New System.Drawing.Point(11, 60)
        Me.txtObservaciones.MinLength = 0
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(429, 57)
        Me.txtObservaciones.SoloNumeros = False
        Me.txtObservaciones.TabIndex = 71
        Me.txtObservaciones.TablaCampo = ""
        Me.txtObservaciones.TablaNombre = ""
        Me.txtObservaciones.TipoBuscador = NetComponentes.NetTextBox.Identificador.Texto
        Me.txtObservaciones.UsaMenuContextual = True
        Me.txtObservaciones.ValidarCampoClave = False
        '
        'frmExpedientesPartes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(467, 405)
        Me.Name = "frmExpedientesPartes"
        Me.Text = "frmExpedientesPartes"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents boxTiposPartes As NetComponentes.NetComboBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Public WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Public WithEvents btnAgregar As NetComponentes.NetButton
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Friend WithEvents dgBase As NetComponentes.NetDataGridView
    Friend WithEvents NetBDStr As NetComponentes.NetBDStr
    Friend WithEvents imagen As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As NetComponentes.NetTextBox
End Class
