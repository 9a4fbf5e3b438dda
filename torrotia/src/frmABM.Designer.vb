<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmABM
    Inherits torrotia.frmBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmABM))
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.btnSoporte = New NetComponentes.NetButton(Me.components)
        Me.btnAyuda = New NetComponentes.NetButton(Me.components)
        Me.btnReporte = New NetComponentes.NetButton(Me.components)
        Me.btnExportarPDF = New DevComponents.DotNetBar.ButtonItem
        Me.btnRefrescar = New NetComponentes.NetButton(Me.components)
        Me.btnEliminar = New NetComponentes.NetButton(Me.components)
        Me.btnCancelar = New NetComponentes.NetButton(Me.components)
        Me.btnGuardar = New NetComponentes.NetButton(Me.components)
        Me.btnEditar = New NetComponentes.NetButton(Me.components)
        Me.btnDuplicar = New NetComponentes.NetButton(Me.components)
        Me.btnAgregar = New NetComponentes.NetButton(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.tabResultado = New System.Windows.Forms.TabControl
        Me.tbResultado = New System.Windows.Forms.TabPage
        Me.dgBase = New NetComponentes.NetDataGridView(Me.components)
        Me.imagen = New System.Windows.Forms.DataGridViewImageColumn
        Me.imagen_2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.imagen_3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.imagen_4 = New System.Windows.Forms.DataGridViewImageColumn
        Me.tbEdicion = New System.Windows.Forms.TabPage
        Me.tabBuscar = New System.Windows.Forms.TabControl
        Me.tbBuscar = New System.Windows.Forms.TabPage
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.NetPermisos = New NetComponentes.NetPermisos(Me.components)
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.NetFunciones = New NetComponentes.NetFunciones(Me.components)
        Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
        Me.ImagenListABM = New System.Windows.Forms.ImageList(Me.components)
        Me.spellPrincipal = New NetSpell.SpellChecker.Spelling(Me.components)
        Me.WordDictionary = New NetSpell.SpellChecker.Dictionary.WordDictionary(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tabResultado.SuspendLayout()
        Me.tbResultado.SuspendLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBuscar.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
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
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.MinimumSize = New System.Drawing.Size(0, 50)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.SingleLineColor = System.Drawing.Color.Empty
        Me.Bar1.Size = New System.Drawing.Size(598, 50)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar1.TabIndex = 1
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSalir.FocusCuesEnabled = False
        Me.btnSalir.Location = New System.Drawing.Point(500, 0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.TODOS
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(50, 50)
        Me.btnSalir.TabIndex = 81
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
        Me.btnSoporte.Location = New System.Drawing.Point(450, 0)
        Me.btnSoporte.Name = "btnSoporte"
        Me.btnSoporte.PermisoIdentificador = NetComponentes.NetButton.Identificador.TODOS
        Me.btnSoporte.ProcesoNombre = "btnSoporte"
        Me.btnSoporte.Size = New System.Drawing.Size(50, 50)
        Me.btnSoporte.TabIndex = 80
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
        Me.btnAyuda.Location = New System.Drawing.Point(400, 0)
        Me.btnAyuda.Name = "btnAyuda"
        Me.btnAyuda.PermisoIdentificador = NetComponentes.NetButton.Identificador.TODOS
        Me.btnAyuda.ProcesoNombre = "btnAyuda"
        Me.btnAyuda.Size = New System.Drawing.Size(50, 50)
        Me.btnAyuda.TabIndex = 79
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
        Me.btnReporte.Location = New System.Drawing.Point(350, 0)
        Me.btnReporte.Name = "btnReporte"
        Me.btnReporte.PermisoIdentificador = NetComponentes.NetButton.Identificador.ADMIN
        Me.btnReporte.ProcesoNombre = "btnReporte"
        Me.btnReporte.Size = New System.Drawing.Size(50, 50)
        Me.btnReporte.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnExportarPDF})
        Me.btnReporte.TabIndex = 73
        Me.btnReporte.TeclaAbreviada = "F8"
        Me.btnReporte.Tooltip = "Reporte"
        '
        'btnExportarPDF
        '
        Me.btnExportarPDF.GlobalItem = False
        Me.btnExportarPDF.Image = CType(resources.GetObject("btnExportarPDF.Image"), System.Drawing.Image)
        Me.btnExportarPDF.Name = "btnExportarPDF"
        Me.btnExportarPDF.Text = "Exportar a PDF"
        '
        'btnRefrescar
        '
        Me.btnRefrescar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRefrescar.Bloqueado = False
        Me.btnRefrescar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnRefrescar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRefrescar.Enabled = False
        Me.btnRefrescar.FocusCuesEnabled = False
        Me.btnRefrescar.Location = New System.Drawing.Point(300, 0)
        Me.btnRefrescar.Name = "btnRefrescar"
        Me.btnRefrescar.PermisoIdentificador = NetComponentes.NetButton.Identificador.TODOS
        Me.btnRefrescar.ProcesoNombre = "btnRefrescar"
        Me.btnRefrescar.Size = New System.Drawing.Size(50, 50)
        Me.btnRefrescar.TabIndex = 72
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
        Me.btnEliminar.Location = New System.Drawing.Point(250, 0)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.PermisoIdentificador = NetComponentes.NetButton.Identificador.ADMIN
        Me.btnEliminar.ProcesoNombre = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(50, 50)
        Me.btnEliminar.TabIndex = 71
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
        Me.btnCancelar.Location = New System.Drawing.Point(200, 0)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.PermisoIdentificador = NetComponentes.NetButton.Identificador.TODOS
        Me.btnCancelar.ProcesoNombre = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(50, 50)
        Me.btnCancelar.TabIndex = 70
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
        Me.btnGuardar.Location = New System.Drawing.Point(150, 0)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.PermisoIdentificador = NetComponentes.NetButton.Identificador.TODOS
        Me.btnGuardar.ProcesoNombre = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(50, 50)
        Me.btnGuardar.TabIndex = 65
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
        Me.btnEditar.Location = New System.Drawing.Point(100, 0)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.PermisoIdentificador = NetComponentes.NetButton.Identificador.ADMIN
        Me.btnEditar.ProcesoNombre = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(50, 50)
        Me.btnEditar.TabIndex = 34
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
        Me.btnDuplicar.Location = New System.Drawing.Point(50, 0)
        Me.btnDuplicar.Name = "btnDuplicar"
        Me.btnDuplicar.PermisoIdentificador = NetComponentes.NetButton.Identificador.ADMIN
        Me.btnDuplicar.ProcesoNombre = "btnDuplicar"
        Me.btnDuplicar.Size = New System.Drawing.Size(50, 50)
        Me.btnDuplicar.TabIndex = 20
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
        Me.btnAgregar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.btnAgregar.Location = New System.Drawing.Point(0, 0)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.PermisoIdentificador = NetComponentes.NetButton.Identificador.ADMIN
        Me.btnAgregar.ProcesoNombre = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(50, 50)
        Me.btnAgregar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnAgregar.TabIndex = 19
        Me.btnAgregar.TeclaAbreviada = "F2"
        Me.btnAgregar.Tooltip = "Agregar"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.tabResultado, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tabBuscar, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(598, 385)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'tabResultado
        '
        Me.tabResultado.Controls.Add(Me.tbResultado)
        Me.tabResultado.Controls.Add(Me.tbEdicion)
        Me.tabResultado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabResultado.Location = New System.Drawing.Point(3, 56)
        Me.tabResultado.Name = "tabResultado"
        Me.tabResultado.SelectedIndex = 0
        Me.tabResultado.Size = New System.Drawing.Size(592, 326)
        Me.tabResultado.TabIndex = 6
        '
        'tbResultado
        '
        Me.tbResultado.Controls.Add(Me.dgBase)
        Me.tbResultado.Location = New System.Drawing.Point(4, 22)
        Me.tbResultado.Name = "tbResultado"
        Me.tbResultado.Padding = New System.Windows.Forms.Padding(3)
        Me.tbResultado.Size = New System.Drawing.Size(584, 300)
        Me.tbResultado.TabIndex = 1
        Me.tbResultado.Text = "Resultado"
        Me.tbResultado.UseVisualStyleBackColor = True
        '
        'dgBase
        '
        Me.dgBase.AllowUserToAddRows = False
        Me.dgBase.AllowUserToDeleteRows = False
        Me.dgBase.AllowUserToOrderColumns = True
        Me.dgBase.AllowUserToResizeRows = False
        Me.dgBase.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgBase.BackgroundColor = System.Drawing.Color.White
        Me.dgBase.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgBase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgBase.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagen, Me.imagen_2, Me.imagen_3, Me.imagen_4})
        Me.dgBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBase.Location = New System.Drawing.Point(3, 3)
        Me.dgBase.MultiSelect = False
        Me.dgBase.Name = "dgBase"
        Me.dgBase.ReadOnly = True
        Me.dgBase.RowHeadersVisible = False
        Me.dgBase.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBase.Size = New System.Drawing.Size(578, 294)
        Me.dgBase.TabIndex = 2
        '
        'imagen
        '
        Me.imagen.HeaderText = ""
        Me.imagen.Name = "imagen"
        Me.imagen.ReadOnly = True
        Me.imagen.Visible = False
        '
        'imagen_2
        '
        Me.imagen_2.HeaderText = ""
        Me.imagen_2.Name = "imagen_2"
        Me.imagen_2.ReadOnly = True
        Me.imagen_2.Visible = False
        '
        'imagen_3
        '
        Me.imagen_3.HeaderText = ""
        Me.imagen_3.Name = "imagen_3"
        Me.imagen_3.ReadOnly = True
        Me.imagen_3.Visible = False
        '
        'imagen_4
        '
        Me.imagen_4.HeaderText = ""
        Me.imagen_4.Name = "imagen_4"
        Me.imagen_4.ReadOnly = True
        Me.imagen_4.Visible = False
        '
        'tbEdicion
        '
        Me.tbEdicion.Location = New System.Drawing.Point(4, 22)
        Me.tbEdicion.Name = "tbEdicion"
        Me.tbEdicion.Size = New System.Drawing.Size(584, 300)
        Me.tbEdicion.TabIndex = 2
        Me.tbEdicion.Text = "Edición"
        Me.tbEdicion.UseVisualStyleBackColor = True
        '
        'tabBuscar
        '
        Me.tabBuscar.Controls.Add(Me.tbBuscar)
        Me.tabBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBuscar.Location = New System.Drawing.Point(3, 3)
        Me.tabBuscar.Multiline = True
        Me.tabBuscar.Name = "tabBuscar"
        Me.tabBuscar.SelectedIndex = 0
        Me.tabBuscar.Size = New System.Drawing.Size(592, 47)
        Me.tabBuscar.TabIndex = 5
        '
        'tbBuscar
        '
        Me.tbBuscar.Location = New System.Drawing.Point(4, 22)
        Me.tbBuscar.Name = "tbBuscar"
        Me.tbBuscar.Size = New System.Drawing.Size(584, 21)
        Me.tbBuscar.TabIndex = 0
        Me.tbBuscar.Text = "Buscar     "
        Me.tbBuscar.UseVisualStyleBackColor = True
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
        'NetPermisos
        '
        Me.NetPermisos.NetBDAdaptador = Me.NetBDAdaptador
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MSSQLSERVER
        '
        'ImagenListABM
        '
        Me.ImagenListABM.ImageStream = CType(resources.GetObject("ImagenListABM.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagenListABM.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagenListABM.Images.SetKeyName(0, "red-icon.png")
        Me.ImagenListABM.Images.SetKeyName(1, "green-icon.png")
        Me.ImagenListABM.Images.SetKeyName(2, "orange-icon.png")
        Me.ImagenListABM.Images.SetKeyName(3, "yellow-icon.png")
        '
        'spellPrincipal
        '
        Me.spellPrincipal.Dictionary = Me.WordDictionary
        '
        'WordDictionary
        '
        Me.WordDictionary.DictionaryFile = "es-ES.dic"
        '
        'frmABM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 457)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Bar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmABM"
        Me.Text = "frmABM"
        Me.Controls.SetChildIndex(Me.Bar1, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.tabResultado.ResumeLayout(False)
        Me.tbResultado.ResumeLayout(False)
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBuscar.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Public WithEvents tabBuscar As System.Windows.Forms.TabControl
    Public WithEvents tbBuscar As System.Windows.Forms.TabPage
    Public WithEvents btnAgregar As NetComponentes.NetButton
    Public WithEvents btnEditar As NetComponentes.NetButton
    Public WithEvents btnDuplicar As NetComponentes.NetButton
    Protected Friend WithEvents NetFunciones As NetComponentes.NetFunciones
    Protected Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Protected Friend WithEvents NetPermisos As NetComponentes.NetPermisos
    Public WithEvents btnRefrescar As NetComponentes.NetButton
    Public WithEvents btnEliminar As NetComponentes.NetButton
    Public WithEvents btnCancelar As NetComponentes.NetButton
    Public WithEvents btnGuardar As NetComponentes.NetButton
    Protected Friend WithEvents tabResultado As System.Windows.Forms.TabControl
    Protected Friend WithEvents tbResultado As System.Windows.Forms.TabPage
    Protected Friend WithEvents tbEdicion As System.Windows.Forms.TabPage
    Protected Friend WithEvents NetBDStr As NetComponentes.NetBDStr
    Protected Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Protected Friend WithEvents ImagenListABM As System.Windows.Forms.ImageList
    Public WithEvents btnSalir As NetComponentes.NetButton
    Public WithEvents btnSoporte As NetComponentes.NetButton
    Public WithEvents btnAyuda As NetComponentes.NetButton
    Public WithEvents btnReporte As NetComponentes.NetButton
    Friend WithEvents WordDictionary As NetSpell.SpellChecker.Dictionary.WordDictionary
    Protected Friend WithEvents btnExportarPDF As DevComponents.DotNetBar.ButtonItem
    Public WithEvents spellPrincipal As NetSpell.SpellChecker.Spelling
    Public WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected Friend WithEvents dgBase As NetComponentes.NetDataGridView
    Friend WithEvents imagen As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagen_2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagen_3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagen_4 As System.Windows.Forms.DataGridViewImageColumn

End Class
