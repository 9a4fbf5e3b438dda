<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActualizacion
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActualizacion))
        Me.Bar2 = New DevComponents.DotNetBar.Bar
        Me.pBar1 = New System.Windows.Forms.ProgressBar
        Me.btnProcesar = New NetComponentes.NetButton(Me.components)
        Me.btnArchivos = New NetComponentes.NetButton(Me.components)
        Me.btnDescargar = New NetComponentes.NetButton(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.tabResultado = New System.Windows.Forms.TabControl
        Me.tbBajando = New System.Windows.Forms.TabPage
        Me.lblArchivo = New System.Windows.Forms.Label
        Me.lblDireccionBajando = New System.Windows.Forms.Label
        Me.lblTamano = New System.Windows.Forms.Label
        Me.lblGuardandoEn = New System.Windows.Forms.Label
        Me.lblVelocidad = New System.Windows.Forms.Label
        Me.tbProcesando = New System.Windows.Forms.TabPage
        Me.lblCantArchivosBajados = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblCantArchivosprocesados = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblCantArchivosabajar = New System.Windows.Forms.Label
        Me.lblTotalArchivos = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tabDetalle = New System.Windows.Forms.TabControl
        Me.tbPage1 = New System.Windows.Forms.TabPage
        Me.dgBase = New NetComponentes.NetDataGridView(Me.components)
        Me.imagen = New System.Windows.Forms.DataGridViewImageColumn
        Me.tbPage2 = New System.Windows.Forms.TabPage
        Me.listEstado = New System.Windows.Forms.ListView
        Me.Estado = New System.Windows.Forms.ColumnHeader
        Me.Descripcion = New System.Windows.Forms.ColumnHeader
        Me.bwDescargar = New System.ComponentModel.BackgroundWorker
        Me.dsFormActualizacion = New torrotia.dsActualizacion
        Me.bwProcesar = New System.ComponentModel.BackgroundWorker
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.dgPublicaciones = New NetComponentes.NetDataGridView(Me.components)
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.NetEncryptador = New NetComponentes.NetEncryptador(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabFicha2.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.tabResultado.SuspendLayout()
        Me.tbBajando.SuspendLayout()
        Me.tbProcesando.SuspendLayout()
        Me.tabDetalle.SuspendLayout()
        Me.tbPage1.SuspendLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPage2.SuspendLayout()
        CType(Me.dsFormActualizacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.dgPublicaciones, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.Visible = False
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(605, 50)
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
        Me.ImageList.Images.SetKeyName(16, "information-icon.png")
        Me.ImageList.Images.SetKeyName(17, "arrow-down-icon.png")
        Me.ImageList.Images.SetKeyName(18, "Good-or-Tick-icon.png")
        Me.ImageList.Images.SetKeyName(19, "search-icon-2.png")
        Me.ImageList.Images.SetKeyName(20, "attach-icon.png")
        Me.ImageList.Images.SetKeyName(21, "page-red-icon.png")
        Me.ImageList.Images.SetKeyName(22, "page-green-icon.png")
        Me.ImageList.Images.SetKeyName(23, "page-icon.png")
        '
        'tabFicha2
        '
        Me.tabFicha2.Controls.Add(Me.TableLayoutPanel3)
        Me.tabFicha2.Size = New System.Drawing.Size(582, 429)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.TableLayoutPanel2)
        Me.tabGeneral.Controls.Add(Me.Bar2)
        Me.tabGeneral.Size = New System.Drawing.Size(591, 368)
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.Controls.Add(Me.pBar1)
        Me.Bar2.Controls.Add(Me.btnProcesar)
        Me.Bar2.Controls.Add(Me.btnArchivos)
        Me.Bar2.Controls.Add(Me.btnDescargar)
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar2.Location = New System.Drawing.Point(3, 3)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(585, 25)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar2.TabIndex = 2
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'pBar1
        '
        Me.pBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.pBar1.Location = New System.Drawing.Point(441, 0)
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Size = New System.Drawing.Size(144, 25)
        Me.pBar1.TabIndex = 30
        '
        'btnProcesar
        '
        Me.btnProcesar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnProcesar.Bloqueado = False
        Me.btnProcesar.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnProcesar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnProcesar.Enabled = False
        Me.btnProcesar.FocusCuesEnabled = False
        Me.btnProcesar.Location = New System.Drawing.Point(60, 0)
        Me.btnProcesar.Name = "btnProcesar"
        Me.btnProcesar.PermisoIdentificador = NetComponentes.NetButton.Identificador.PERMISO_CHEQUEADO
        Me.btnProcesar.ProcesoNombre = "btnProcesar"
        Me.btnProcesar.Size = New System.Drawing.Size(30, 25)
        Me.btnProcesar.TabIndex = 29
        Me.btnProcesar.TeclaAbreviada = Nothing
        '
        'btnArchivos
        '
        Me.btnArchivos.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnArchivos.Bloqueado = False
        Me.btnArchivos.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnArchivos.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnArchivos.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnArchivos.FocusCuesEnabled = False
        Me.btnArchivos.Location = New System.Drawing.Point(30, 0)
        Me.btnArchivos.Name = "btnArchivos"
        Me.btnArchivos.PermisoIdentificador = NetComponentes.NetButton.Identificador.PERMISO_CHEQUEADO
        Me.btnArchivos.ProcesoNombre = "btnArchivos"
        Me.btnArchivos.Size = New System.Drawing.Size(30, 25)
        Me.btnArchivos.TabIndex = 28
        Me.btnArchivos.TeclaAbreviada = Nothing
        '
        'btnDescargar
        '
        Me.btnDescargar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDescargar.Bloqueado = False
        Me.btnDescargar.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnDescargar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnDescargar.FocusCuesEnabled = False
        Me.btnDescargar.Location = New System.Drawing.Point(0, 0)
        Me.btnDescargar.Name = "btnDescargar"
        Me.btnDescargar.PermisoIdentificador = NetComponentes.NetButton.Identificador.PERMISO_CHEQUEADO
        Me.btnDescargar.ProcesoNombre = "btnDescargar"
        Me.btnDescargar.Size = New System.Drawing.Size(30, 25)
        Me.btnDescargar.TabIndex = 27
        Me.btnDescargar.TeclaAbreviada = Nothing
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.tabResultado, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.tabDetalle, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 28)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.70166!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 66.29834!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(585, 337)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'tabResultado
        '
        Me.tabResultado.Controls.Add(Me.tbBajando)
        Me.tabResultado.Controls.Add(Me.tbProcesando)
        Me.tabResultado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabResultado.Location = New System.Drawing.Point(3, 3)
        Me.tabResultado.Multiline = True
        Me.tabResultado.Name = "tabResultado"
        Me.tabResultado.SelectedIndex = 0
        Me.tabResultado.Size = New System.Drawing.Size(579, 107)
        Me.tabResultado.TabIndex = 0
        '
        'tbBajando
        '
        Me.tbBajando.Controls.Add(Me.lblArchivo)
        Me.tbBajando.Controls.Add(Me.lblDireccionBajando)
        Me.tbBajando.Controls.Add(Me.lblTamano)
        Me.tbBajando.Controls.Add(Me.lblGuardandoEn)
        Me.tbBajando.Controls.Add(Me.lblVelocidad)
        Me.tbBajando.Location = New System.Drawing.Point(4, 22)
        Me.tbBajando.Name = "tbBajando"
        Me.tbBajando.Padding = New System.Windows.Forms.Padding(3)
        Me.tbBajando.Size = New System.Drawing.Size(571, 81)
        Me.tbBajando.TabIndex = 0
        Me.tbBajando.Text = "Bajando"
        Me.tbBajando.UseVisualStyleBackColor = True
        '
        'lblArchivo
        '
        Me.lblArchivo.AutoSize = True
        Me.lblArchivo.Location = New System.Drawing.Point(6, 71)
        Me.lblArchivo.Name = "lblArchivo"
        Me.lblArchivo.Size = New System.Drawing.Size(46, 13)
        Me.lblArchivo.TabIndex = 22
        Me.lblArchivo.Text = "Archivo:"
        '
        'lblDireccionBajando
        '
        Me.lblDireccionBajando.AutoSize = True
        Me.lblDireccionBajando.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDireccionBajando.ForeColor = System.Drawing.Color.Black
        Me.lblDireccionBajando.Location = New System.Drawing.Point(6, 7)
        Me.lblDireccionBajando.Name = "lblDireccionBajando"
        Me.lblDireccionBajando.Size = New System.Drawing.Size(64, 14)
        Me.lblDireccionBajando.TabIndex = 20
        Me.lblDireccionBajando.Text = "Bajando de:"
        '
        'lblTamano
        '
        Me.lblTamano.AutoSize = True
        Me.lblTamano.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTamano.ForeColor = System.Drawing.Color.Black
        Me.lblTamano.Location = New System.Drawing.Point(5, 55)
        Me.lblTamano.Name = "lblTamano"
        Me.lblTamano.Size = New System.Drawing.Size(86, 14)
        Me.lblTamano.TabIndex = 19
        Me.lblTamano.Text = "Tamaño archivo:"
        '
        'lblGuardandoEn
        '
        Me.lblGuardandoEn.AutoSize = True
        Me.lblGuardandoEn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGuardandoEn.ForeColor = System.Drawing.Color.Black
        Me.lblGuardandoEn.Location = New System.Drawing.Point(5, 23)
        Me.lblGuardandoEn.Name = "lblGuardandoEn"
        Me.lblGuardandoEn.Size = New System.Drawing.Size(79, 14)
        Me.lblGuardandoEn.TabIndex = 21
        Me.lblGuardandoEn.Text = "Guardando en:"
        '
        'lblVelocidad
        '
        Me.lblVelocidad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVelocidad.AutoSize = True
        Me.lblVelocidad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidad.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVelocidad.Location = New System.Drawing.Point(4, 39)
        Me.lblVelocidad.Name = "lblVelocidad"
        Me.lblVelocidad.Size = New System.Drawing.Size(107, 14)
        Me.lblVelocidad.TabIndex = 18
        Me.lblVelocidad.Text = "Velocidad de bajada:"
        '
        'tbProcesando
        '
        Me.tbProcesando.Controls.Add(Me.lblCantArchivosBajados)
        Me.tbProcesando.Controls.Add(Me.Label13)
        Me.tbProcesando.Controls.Add(Me.lblCantArchivosprocesados)
        Me.tbProcesando.Controls.Add(Me.Label11)
        Me.tbProcesando.Controls.Add(Me.lblCantArchivosabajar)
        Me.tbProcesando.Controls.Add(Me.lblTotalArchivos)
        Me.tbProcesando.Controls.Add(Me.Label1)
        Me.tbProcesando.Location = New System.Drawing.Point(4, 22)
        Me.tbProcesando.Name = "tbProcesando"
        Me.tbProcesando.Padding = New System.Windows.Forms.Padding(3)
        Me.tbProcesando.Size = New System.Drawing.Size(562, 102)
        Me.tbProcesando.TabIndex = 1
        Me.tbProcesando.Text = "Procesando"
        Me.tbProcesando.UseVisualStyleBackColor = True
        '
        'lblCantArchivosBajados
        '
        Me.lblCantArchivosBajados.AutoSize = True
        Me.lblCantArchivosBajados.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantArchivosBajados.ForeColor = System.Drawing.Color.Black
        Me.lblCantArchivosBajados.Location = New System.Drawing.Point(126, 24)
        Me.lblCantArchivosBajados.Name = "lblCantArchivosBajados"
        Me.lblCantArchivosBajados.Size = New System.Drawing.Size(13, 14)
        Me.lblCantArchivosBajados.TabIndex = 22
        Me.lblCantArchivosBajados.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 14)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Archivos Bajados:"
        '
        'lblCantArchivosprocesados
        '
        Me.lblCantArchivosprocesados.AutoSize = True
        Me.lblCantArchivosprocesados.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantArchivosprocesados.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCantArchivosprocesados.Location = New System.Drawing.Point(126, 39)
        Me.lblCantArchivosprocesados.Name = "lblCantArchivosprocesados"
        Me.lblCantArchivosprocesados.Size = New System.Drawing.Size(13, 14)
        Me.lblCantArchivosprocesados.TabIndex = 20
        Me.lblCantArchivosprocesados.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 14)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Archivos procesados:"
        '
        'lblCantArchivosabajar
        '
        Me.lblCantArchivosabajar.AutoSize = True
        Me.lblCantArchivosabajar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantArchivosabajar.ForeColor = System.Drawing.Color.Black
        Me.lblCantArchivosabajar.Location = New System.Drawing.Point(126, 8)
        Me.lblCantArchivosabajar.Name = "lblCantArchivosabajar"
        Me.lblCantArchivosabajar.Size = New System.Drawing.Size(13, 14)
        Me.lblCantArchivosabajar.TabIndex = 18
        Me.lblCantArchivosabajar.Text = "0"
        '
        'lblTotalArchivos
        '
        Me.lblTotalArchivos.AutoSize = True
        Me.lblTotalArchivos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalArchivos.Location = New System.Drawing.Point(5, 7)
        Me.lblTotalArchivos.Name = "lblTotalArchivos"
        Me.lblTotalArchivos.Size = New System.Drawing.Size(92, 14)
        Me.lblTotalArchivos.TabIndex = 17
        Me.lblTotalArchivos.Text = "Total de archivos:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(6, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 14)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Nombre archivo:"
        '
        'tabDetalle
        '
        Me.tabDetalle.Controls.Add(Me.tbPage1)
        Me.tabDetalle.Controls.Add(Me.tbPage2)
        Me.tabDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabDetalle.Location = New System.Drawing.Point(3, 116)
        Me.tabDetalle.Name = "tabDetalle"
        Me.tabDetalle.SelectedIndex = 0
        Me.tabDetalle.Size = New System.Drawing.Size(579, 218)
        Me.tabDetalle.TabIndex = 1
        '
        'tbPage1
        '
        Me.tbPage1.Controls.Add(Me.dgBase)
        Me.tbPage1.Location = New System.Drawing.Point(4, 22)
        Me.tbPage1.Name = "tbPage1"
        Me.tbPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPage1.Size = New System.Drawing.Size(571, 192)
        Me.tbPage1.TabIndex = 0
        Me.tbPage1.Text = "Detalle"
        Me.tbPage1.UseVisualStyleBackColor = True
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
        Me.dgBase.Location = New System.Drawing.Point(3, 3)
        Me.dgBase.MultiSelect = False
        Me.dgBase.Name = "dgBase"
        Me.dgBase.ReadOnly = True
        Me.dgBase.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBase.Size = New System.Drawing.Size(565, 186)
        Me.dgBase.TabIndex = 8
        '
        'imagen
        '
        Me.imagen.HeaderText = ""
        Me.imagen.Image = CType(resources.GetObject("imagen.Image"), System.Drawing.Image)
        Me.imagen.Name = "imagen"
        Me.imagen.ReadOnly = True
        Me.imagen.Width = 50
        '
        'tbPage2
        '
        Me.tbPage2.Controls.Add(Me.listEstado)
        Me.tbPage2.Location = New System.Drawing.Point(4, 22)
        Me.tbPage2.Name = "tbPage2"
        Me.tbPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPage2.Size = New System.Drawing.Size(562, 232)
        Me.tbPage2.TabIndex = 1
        Me.tbPage2.Text = "Mensajes"
        Me.tbPage2.UseVisualStyleBackColor = True
        '
        'listEstado
        '
        Me.listEstado.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Estado, Me.Descripcion})
        Me.listEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listEstado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listEstado.LargeImageList = Me.ImageList
        Me.listEstado.Location = New System.Drawing.Point(3, 3)
        Me.listEstado.Name = "listEstado"
        Me.listEstado.Size = New System.Drawing.Size(556, 226)
        Me.listEstado.SmallImageList = Me.ImageList
        Me.listEstado.TabIndex = 10
        Me.listEstado.UseCompatibleStateImageBehavior = False
        Me.listEstado.View = System.Windows.Forms.View.Details
        '
        'Estado
        '
        Me.Estado.Text = "Estado"
        '
        'Descripcion
        '
        Me.Descripcion.Text = "Descripción"
        Me.Descripcion.Width = 486
        '
        'bwDescargar
        '
        Me.bwDescargar.WorkerReportsProgress = True
        Me.bwDescargar.WorkerSupportsCancellation = True
        '
        'dsFormActualizacion
        '
        Me.dsFormActualizacion.DataSetName = "dsActualizacion"
        Me.dsFormActualizacion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtBuscar
        '
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.TipoBusquedaAvanzado
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(3, 3)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(576, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 10
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.CODIGO_PUBLICACION
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.dgPublicaciones, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.txtBuscar, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.870229!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 93.12977!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(582, 429)
        Me.TableLayoutPanel3.TabIndex = 11
        '
        'dgPublicaciones
        '
        Me.dgPublicaciones.AllowUserToAddRows = False
        Me.dgPublicaciones.AllowUserToDeleteRows = False
        Me.dgPublicaciones.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgPublicaciones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgPublicaciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPublicaciones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn1})
        Me.dgPublicaciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgPublicaciones.Location = New System.Drawing.Point(3, 32)
        Me.dgPublicaciones.MultiSelect = False
        Me.dgPublicaciones.Name = "dgPublicaciones"
        Me.dgPublicaciones.ReadOnly = True
        Me.dgPublicaciones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPublicaciones.Size = New System.Drawing.Size(576, 394)
        Me.dgPublicaciones.TabIndex = 11
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Visible = False
        Me.DataGridViewImageColumn1.Width = 50
        '
        'frmActualizacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 472)
        Me.Name = "frmActualizacion"
        Me.Text = "frmActualizacion"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabFicha2.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.tabResultado.ResumeLayout(False)
        Me.tbBajando.ResumeLayout(False)
        Me.tbBajando.PerformLayout()
        Me.tbProcesando.ResumeLayout(False)
        Me.tbProcesando.PerformLayout()
        Me.tabDetalle.ResumeLayout(False)
        Me.tbPage1.ResumeLayout(False)
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPage2.ResumeLayout(False)
        CType(Me.dsFormActualizacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.dgPublicaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Public WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Public WithEvents btnProcesar As NetComponentes.NetButton
    Public WithEvents btnArchivos As NetComponentes.NetButton
    Public WithEvents btnDescargar As NetComponentes.NetButton
    Friend WithEvents pBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents tabResultado As System.Windows.Forms.TabControl
    Friend WithEvents tbBajando As System.Windows.Forms.TabPage
    Friend WithEvents lblDireccionBajando As System.Windows.Forms.Label
    Friend WithEvents lblTamano As System.Windows.Forms.Label
    Friend WithEvents lblGuardandoEn As System.Windows.Forms.Label
    Friend WithEvents lblVelocidad As System.Windows.Forms.Label
    Friend WithEvents tbProcesando As System.Windows.Forms.TabPage
    Friend WithEvents lblCantArchivosBajados As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblCantArchivosprocesados As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblCantArchivosabajar As System.Windows.Forms.Label
    Friend WithEvents lblTotalArchivos As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dsFormActualizacion As torrotia.dsActualizacion
    Friend WithEvents tabDetalle As System.Windows.Forms.TabControl
    Friend WithEvents tbPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tbPage2 As System.Windows.Forms.TabPage
    Friend WithEvents listEstado As System.Windows.Forms.ListView
    Friend WithEvents Estado As System.Windows.Forms.ColumnHeader
    Friend WithEvents Descripcion As System.Windows.Forms.ColumnHeader
    Friend WithEvents dgBase As NetComponentes.NetDataGridView
    Friend WithEvents bwDescargar As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblArchivo As System.Windows.Forms.Label
    Friend WithEvents imagen As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bwProcesar As System.ComponentModel.BackgroundWorker
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Protected Friend WithEvents dgPublicaciones As NetComponentes.NetDataGridView
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents NetEncryptador As NetComponentes.NetEncryptador
End Class
