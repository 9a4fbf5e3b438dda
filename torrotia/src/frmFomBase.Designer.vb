<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFomBase
    Inherits torrotia.frmBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFomBase))
        Me.btnExportarPDF = New DevComponents.DotNetBar.ButtonItem
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.pbPrincipal = New System.Windows.Forms.ProgressBar
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.btnSoporte = New NetComponentes.NetButton(Me.components)
        Me.btnAyuda = New NetComponentes.NetButton(Me.components)
        Me.btnReporte = New NetComponentes.NetButton(Me.components)
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.btnRefrescar = New NetComponentes.NetButton(Me.components)
        Me.btnEliminar = New NetComponentes.NetButton(Me.components)
        Me.btnCancelar = New NetComponentes.NetButton(Me.components)
        Me.btnGuardar = New NetComponentes.NetButton(Me.components)
        Me.btnEditar = New NetComponentes.NetButton(Me.components)
        Me.btnDuplicar = New NetComponentes.NetButton(Me.components)
        Me.btnAgregar = New NetComponentes.NetButton(Me.components)
        Me.btn_10 = New NetComponentes.NetButton(Me.components)
        Me.btn_9 = New NetComponentes.NetButton(Me.components)
        Me.btn_8 = New NetComponentes.NetButton(Me.components)
        Me.btn_7 = New NetComponentes.NetButton(Me.components)
        Me.btn_6 = New NetComponentes.NetButton(Me.components)
        Me.btn_5 = New NetComponentes.NetButton(Me.components)
        Me.btn_4 = New NetComponentes.NetButton(Me.components)
        Me.btn_3 = New NetComponentes.NetButton(Me.components)
        Me.btn_2 = New NetComponentes.NetButton(Me.components)
        Me.btn_1 = New NetComponentes.NetButton(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExportarPDF
        '
        Me.btnExportarPDF.GlobalItem = False
        Me.btnExportarPDF.Image = CType(resources.GetObject("btnExportarPDF.Image"), System.Drawing.Image)
        Me.btnExportarPDF.Name = "btnExportarPDF"
        Me.btnExportarPDF.Text = "Exportar a PDF"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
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
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Controls.Add(Me.pbPrincipal)
        Me.Bar1.Controls.Add(Me.btnSalir)
        Me.Bar1.Controls.Add(Me.btnSoporte)
        Me.Bar1.Controls.Add(Me.btnAyuda)
        Me.Bar1.Controls.Add(Me.btnReporte)
        Me.Bar1.Controls.Add(Me.btnRefrescar)
        Me.Bar1.Controls.Add(Me.btnEliminar)
        Me.Bar1.Controls.Add(Me.btnCancelar)
        Me.Bar1.Controls.Add(Me.btnGuardar)
        Me.Bar1.Controls.Add(Me.btnEditar)
        Me.Bar1.Controls.Add(Me.btnDuplicar)
        Me.Bar1.Controls.Add(Me.btnAgregar)
        Me.Bar1.Controls.Add(Me.btn_10)
        Me.Bar1.Controls.Add(Me.btn_9)
        Me.Bar1.Controls.Add(Me.btn_8)
        Me.Bar1.Controls.Add(Me.btn_7)
        Me.Bar1.Controls.Add(Me.btn_6)
        Me.Bar1.Controls.Add(Me.btn_5)
        Me.Bar1.Controls.Add(Me.btn_4)
        Me.Bar1.Controls.Add(Me.btn_3)
        Me.Bar1.Controls.Add(Me.btn_2)
        Me.Bar1.Controls.Add(Me.btn_1)
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.MinimumSize = New System.Drawing.Size(0, 50)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(785, 50)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 3
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'pbPrincipal
        '
        Me.pbPrincipal.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbPrincipal.Location = New System.Drawing.Point(647, 0)
        Me.pbPrincipal.Name = "pbPrincipal"
        Me.pbPrincipal.Size = New System.Drawing.Size(138, 50)
        Me.pbPrincipal.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbPrincipal.TabIndex = 93
        Me.pbPrincipal.Visible = False
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSalir.FocusCuesEnabled = False
        Me.btnSalir.Location = New System.Drawing.Point(1000, 0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(50, 50)
        Me.btnSalir.TabIndex = 92
        Me.btnSalir.TeclaAbreviada = "F12"
        Me.btnSalir.Tooltip = "Salir"
        '
        'btnSoporte
        '
        Me.btnSoporte.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSoporte.Bloqueado = False
        Me.btnSoporte.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSoporte.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSoporte.FocusCuesEnabled = False
        Me.btnSoporte.Location = New System.Drawing.Point(950, 0)
        Me.btnSoporte.Name = "btnSoporte"
        Me.btnSoporte.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnSoporte.ProcesoNombre = "btnSoporte"
        Me.btnSoporte.Size = New System.Drawing.Size(50, 50)
        Me.btnSoporte.TabIndex = 91
        Me.btnSoporte.TeclaAbreviada = "F11"
        Me.btnSoporte.Tooltip = "Soporte"
        '
        'btnAyuda
        '
        Me.btnAyuda.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAyuda.Bloqueado = False
        Me.btnAyuda.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAyuda.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAyuda.FocusCuesEnabled = False
        Me.btnAyuda.Location = New System.Drawing.Point(900, 0)
        Me.btnAyuda.Name = "btnAyuda"
        Me.btnAyuda.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnAyuda.ProcesoNombre = "btnAyuda"
        Me.btnAyuda.Size = New System.Drawing.Size(50, 50)
        Me.btnAyuda.TabIndex = 90
        Me.btnAyuda.TeclaAbreviada = "F1"
        Me.btnAyuda.Tooltip = "Ayuda"
        '
        'btnReporte
        '
        Me.btnReporte.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnReporte.Bloqueado = False
        Me.btnReporte.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnReporte.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnReporte.Enabled = False
        Me.btnReporte.FocusCuesEnabled = False
        Me.btnReporte.Location = New System.Drawing.Point(850, 0)
        Me.btnReporte.Name = "btnReporte"
        Me.btnReporte.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btnReporte.ProcesoNombre = "btnReporte"
        Me.btnReporte.Size = New System.Drawing.Size(50, 50)
        Me.btnReporte.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1})
        Me.btnReporte.TabIndex = 89
        Me.btnReporte.TeclaAbreviada = "F8"
        Me.btnReporte.Tooltip = "Reporte"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.GlobalItem = False
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Exportar a PDF"
        '
        'btnRefrescar
        '
        Me.btnRefrescar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRefrescar.Bloqueado = False
        Me.btnRefrescar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnRefrescar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRefrescar.Enabled = False
        Me.btnRefrescar.FocusCuesEnabled = False
        Me.btnRefrescar.Location = New System.Drawing.Point(800, 0)
        Me.btnRefrescar.Name = "btnRefrescar"
        Me.btnRefrescar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnRefrescar.ProcesoNombre = "btnRefrescar"
        Me.btnRefrescar.Size = New System.Drawing.Size(50, 50)
        Me.btnRefrescar.TabIndex = 88
        Me.btnRefrescar.TeclaAbreviada = "F5"
        Me.btnRefrescar.Tooltip = "Refrescar"
        Me.btnRefrescar.Visible = False
        '
        'btnEliminar
        '
        Me.btnEliminar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEliminar.Bloqueado = False
        Me.btnEliminar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnEliminar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnEliminar.Enabled = False
        Me.btnEliminar.FocusCuesEnabled = False
        Me.btnEliminar.Location = New System.Drawing.Point(750, 0)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btnEliminar.ProcesoNombre = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(50, 50)
        Me.btnEliminar.TabIndex = 87
        Me.btnEliminar.TeclaAbreviada = "F6"
        Me.btnEliminar.Tooltip = "Eliminar"
        '
        'btnCancelar
        '
        Me.btnCancelar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelar.Bloqueado = False
        Me.btnCancelar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCancelar.Enabled = False
        Me.btnCancelar.FocusCuesEnabled = False
        Me.btnCancelar.Location = New System.Drawing.Point(700, 0)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnCancelar.ProcesoNombre = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(50, 50)
        Me.btnCancelar.TabIndex = 86
        Me.btnCancelar.TeclaAbreviada = "ESC"
        Me.btnCancelar.Tooltip = "Cancelar"
        '
        'btnGuardar
        '
        Me.btnGuardar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnGuardar.Bloqueado = False
        Me.btnGuardar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnGuardar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnGuardar.Enabled = False
        Me.btnGuardar.FocusCuesEnabled = False
        Me.btnGuardar.Location = New System.Drawing.Point(650, 0)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Acceso
        Me.btnGuardar.ProcesoNombre = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(50, 50)
        Me.btnGuardar.TabIndex = 85
        Me.btnGuardar.TeclaAbreviada = "F10"
        Me.btnGuardar.Tooltip = "Guardar"
        '
        'btnEditar
        '
        Me.btnEditar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEditar.Bloqueado = False
        Me.btnEditar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnEditar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnEditar.Enabled = False
        Me.btnEditar.FocusCuesEnabled = False
        Me.btnEditar.Location = New System.Drawing.Point(600, 0)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btnEditar.ProcesoNombre = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(50, 50)
        Me.btnEditar.TabIndex = 84
        Me.btnEditar.TeclaAbreviada = "F4"
        Me.btnEditar.Tooltip = "Editar"
        '
        'btnDuplicar
        '
        Me.btnDuplicar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDuplicar.Bloqueado = False
        Me.btnDuplicar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnDuplicar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnDuplicar.Enabled = False
        Me.btnDuplicar.FocusCuesEnabled = False
        Me.btnDuplicar.Location = New System.Drawing.Point(550, 0)
        Me.btnDuplicar.Name = "btnDuplicar"
        Me.btnDuplicar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btnDuplicar.ProcesoNombre = "btnDuplicar"
        Me.btnDuplicar.Size = New System.Drawing.Size(50, 50)
        Me.btnDuplicar.TabIndex = 83
        Me.btnDuplicar.TeclaAbreviada = "F3"
        Me.btnDuplicar.Tooltip = "Duplicar"
        '
        'btnAgregar
        '
        Me.btnAgregar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAgregar.Bloqueado = False
        Me.btnAgregar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAgregar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAgregar.Enabled = False
        Me.btnAgregar.FocusCuesEnabled = False
        Me.btnAgregar.Location = New System.Drawing.Point(500, 0)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btnAgregar.ProcesoNombre = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(50, 50)
        Me.btnAgregar.TabIndex = 82
        Me.btnAgregar.TeclaAbreviada = "F2"
        Me.btnAgregar.Tooltip = "Agregar"
        '
        'btn_10
        '
        Me.btn_10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_10.Bloqueado = False
        Me.btn_10.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_10.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_10.Enabled = False
        Me.btn_10.FocusCuesEnabled = False
        Me.btn_10.Location = New System.Drawing.Point(450, 0)
        Me.btn_10.Name = "btn_10"
        Me.btn_10.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_10.ProcesoNombre = "btn_10"
        Me.btn_10.Size = New System.Drawing.Size(50, 50)
        Me.btn_10.TabIndex = 36
        Me.btn_10.TeclaAbreviada = Nothing
        Me.btn_10.Visible = False
        '
        'btn_9
        '
        Me.btn_9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_9.Bloqueado = False
        Me.btn_9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_9.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_9.Enabled = False
        Me.btn_9.FocusCuesEnabled = False
        Me.btn_9.Location = New System.Drawing.Point(400, 0)
        Me.btn_9.Name = "btn_9"
        Me.btn_9.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_9.ProcesoNombre = "btn_9"
        Me.btn_9.Size = New System.Drawing.Size(50, 50)
        Me.btn_9.TabIndex = 35
        Me.btn_9.TeclaAbreviada = Nothing
        Me.btn_9.Visible = False
        '
        'btn_8
        '
        Me.btn_8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_8.Bloqueado = False
        Me.btn_8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_8.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_8.Enabled = False
        Me.btn_8.FocusCuesEnabled = False
        Me.btn_8.Location = New System.Drawing.Point(350, 0)
        Me.btn_8.Name = "btn_8"
        Me.btn_8.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_8.ProcesoNombre = "btn_8"
        Me.btn_8.Size = New System.Drawing.Size(50, 50)
        Me.btn_8.TabIndex = 34
        Me.btn_8.TeclaAbreviada = Nothing
        Me.btn_8.Visible = False
        '
        'btn_7
        '
        Me.btn_7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_7.Bloqueado = False
        Me.btn_7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_7.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_7.Enabled = False
        Me.btn_7.FocusCuesEnabled = False
        Me.btn_7.Location = New System.Drawing.Point(300, 0)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_7.ProcesoNombre = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(50, 50)
        Me.btn_7.TabIndex = 33
        Me.btn_7.TeclaAbreviada = Nothing
        Me.btn_7.Visible = False
        '
        'btn_6
        '
        Me.btn_6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_6.Bloqueado = False
        Me.btn_6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_6.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_6.Enabled = False
        Me.btn_6.FocusCuesEnabled = False
        Me.btn_6.Location = New System.Drawing.Point(250, 0)
        Me.btn_6.Name = "btn_6"
        Me.btn_6.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_6.ProcesoNombre = "btn_6"
        Me.btn_6.Size = New System.Drawing.Size(50, 50)
        Me.btn_6.TabIndex = 32
        Me.btn_6.TeclaAbreviada = Nothing
        Me.btn_6.Visible = False
        '
        'btn_5
        '
        Me.btn_5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_5.Bloqueado = False
        Me.btn_5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_5.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_5.Enabled = False
        Me.btn_5.FocusCuesEnabled = False
        Me.btn_5.Location = New System.Drawing.Point(200, 0)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_5.ProcesoNombre = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(50, 50)
        Me.btn_5.TabIndex = 31
        Me.btn_5.TeclaAbreviada = Nothing
        Me.btn_5.Visible = False
        '
        'btn_4
        '
        Me.btn_4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_4.Bloqueado = False
        Me.btn_4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_4.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_4.Enabled = False
        Me.btn_4.FocusCuesEnabled = False
        Me.btn_4.Location = New System.Drawing.Point(150, 0)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_4.ProcesoNombre = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(50, 50)
        Me.btn_4.TabIndex = 30
        Me.btn_4.TeclaAbreviada = Nothing
        Me.btn_4.Visible = False
        '
        'btn_3
        '
        Me.btn_3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_3.Bloqueado = False
        Me.btn_3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_3.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_3.Enabled = False
        Me.btn_3.FocusCuesEnabled = False
        Me.btn_3.Location = New System.Drawing.Point(100, 0)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_3.ProcesoNombre = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(50, 50)
        Me.btn_3.TabIndex = 29
        Me.btn_3.TeclaAbreviada = Nothing
        Me.btn_3.Visible = False
        '
        'btn_2
        '
        Me.btn_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_2.Bloqueado = False
        Me.btn_2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_2.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_2.Enabled = False
        Me.btn_2.FocusCuesEnabled = False
        Me.btn_2.Location = New System.Drawing.Point(50, 0)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_2.ProcesoNombre = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(50, 50)
        Me.btn_2.TabIndex = 28
        Me.btn_2.TeclaAbreviada = Nothing
        Me.btn_2.Visible = False
        '
        'btn_1
        '
        Me.btn_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_1.Bloqueado = False
        Me.btn_1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btn_1.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_1.Enabled = False
        Me.btn_1.FocusCuesEnabled = False
        Me.btn_1.Location = New System.Drawing.Point(0, 0)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.PermisoIdentificador = NetComponentes.NetButton.Identificador.Lectura
        Me.btn_1.ProcesoNombre = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(50, 50)
        Me.btn_1.TabIndex = 27
        Me.btn_1.TeclaAbreviada = Nothing
        Me.btn_1.Visible = False
        '
        'frmFomBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 452)
        Me.Controls.Add(Me.Bar1)
        Me.KeyPreview = True
        Me.Name = "frmFomBase"
        Me.Text = "frmFomBase"
        Me.Controls.SetChildIndex(Me.Bar1, 0)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected Friend WithEvents btnExportarPDF As DevComponents.DotNetBar.ButtonItem
    Protected Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Protected Friend WithEvents NetBDStr As NetComponentes.NetBDStr
    Protected Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Public WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Protected Friend WithEvents pbPrincipal As System.Windows.Forms.ProgressBar
    Public WithEvents btnSalir As NetComponentes.NetButton
    Public WithEvents btnSoporte As NetComponentes.NetButton
    Public WithEvents btnAyuda As NetComponentes.NetButton
    Public WithEvents btnReporte As NetComponentes.NetButton
    Protected Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Public WithEvents btnRefrescar As NetComponentes.NetButton
    Public WithEvents btnEliminar As NetComponentes.NetButton
    Public WithEvents btnCancelar As NetComponentes.NetButton
    Public WithEvents btnGuardar As NetComponentes.NetButton
    Public WithEvents btnEditar As NetComponentes.NetButton
    Public WithEvents btnDuplicar As NetComponentes.NetButton
    Public WithEvents btnAgregar As NetComponentes.NetButton
    Public WithEvents btn_10 As NetComponentes.NetButton
    Public WithEvents btn_9 As NetComponentes.NetButton
    Public WithEvents btn_8 As NetComponentes.NetButton
    Public WithEvents btn_7 As NetComponentes.NetButton
    Public WithEvents btn_6 As NetComponentes.NetButton
    Public WithEvents btn_5 As NetComponentes.NetButton
    Public WithEvents btn_4 As NetComponentes.NetButton
    Public WithEvents btn_3 As NetComponentes.NetButton
    Public WithEvents btn_2 As NetComponentes.NetButton
    Public WithEvents btn_1 As NetComponentes.NetButton
End Class
