Imports NetComponentes
Imports DevComponents.DotNetBar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBackup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBackup))
        Me.NetLog = New NetComponentes.NetLog(Me.components)
        Me.tabEstado = New System.Windows.Forms.TabControl
        Me.tabMensajes = New System.Windows.Forms.TabPage
        Me.listEstado = New System.Windows.Forms.ListView
        Me.Estado = New System.Windows.Forms.ColumnHeader
        Me.Descripcion = New System.Windows.Forms.ColumnHeader
        Me.tabErrores = New System.Windows.Forms.TabPage
        Me.listErrores = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.bWorker = New System.ComponentModel.BackgroundWorker
        Me.pbar = New DevComponents.DotNetBar.Controls.ProgressBarX
        Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.dgBase = New NetComponentes.NetDataGridView(Me.components)
        Me.imagen = New System.Windows.Forms.DataGridViewImageColumn
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.dsFormBackup = New torrotia.dsBackup
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabFicha2.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEstado.SuspendLayout()
        Me.tabMensajes.SuspendLayout()
        Me.tabErrores.SuspendLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormBackup, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Bar1.Controls.Add(Me.pbar)
        Me.Bar1.Size = New System.Drawing.Size(597, 50)
        Me.Bar1.Controls.SetChildIndex(Me.btnGuardar, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnCancelar, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnAyuda, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnSoporte, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnSalir, 0)
        Me.Bar1.Controls.SetChildIndex(Me.pbar, 0)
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
        Me.ImageList.Images.SetKeyName(17, "database-green-icon.png")
        Me.ImageList.Images.SetKeyName(18, "database-red-icon.png")
        Me.ImageList.Images.SetKeyName(19, "bullet-white-icon.png")
        '
        'tabFicha2
        '
        Me.tabFicha2.Controls.Add(Me.dgBase)
        Me.tabFicha2.Controls.Add(Me.txtBuscar)
        Me.tabFicha2.Size = New System.Drawing.Size(582, 429)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.tabEstado)
        Me.tabGeneral.Size = New System.Drawing.Size(583, 310)
        '
        'dsFormParametros
        '
        '
        'tabEstado
        '
        Me.tabEstado.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tabEstado.Controls.Add(Me.tabMensajes)
        Me.tabEstado.Controls.Add(Me.tabErrores)
        Me.tabEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabEstado.ImageList = Me.ImageList
        Me.tabEstado.Location = New System.Drawing.Point(3, 3)
        Me.tabEstado.Multiline = True
        Me.tabEstado.Name = "tabEstado"
        Me.tabEstado.SelectedIndex = 0
        Me.tabEstado.Size = New System.Drawing.Size(577, 304)
        Me.tabEstado.TabIndex = 12
        '
        'tabMensajes
        '
        Me.tabMensajes.Controls.Add(Me.listEstado)
        Me.tabMensajes.ImageIndex = 16
        Me.tabMensajes.Location = New System.Drawing.Point(4, 26)
        Me.tabMensajes.Name = "tabMensajes"
        Me.tabMensajes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMensajes.Size = New System.Drawing.Size(569, 274)
        Me.tabMensajes.TabIndex = 0
        Me.tabMensajes.Text = "Mensajes"
        Me.tabMensajes.UseVisualStyleBackColor = True
        '
        'listEstado
        '
        Me.listEstado.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Estado, Me.Descripcion})
        Me.listEstado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listEstado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listEstado.LargeImageList = Me.ImageList
        Me.listEstado.Location = New System.Drawing.Point(3, 3)
        Me.listEstado.Name = "listEstado"
        Me.listEstado.Size = New System.Drawing.Size(563, 268)
        Me.listEstado.SmallImageList = Me.ImageList
        Me.listEstado.TabIndex = 9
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
        Me.Descripcion.Width = 478
        '
        'tabErrores
        '
        Me.tabErrores.Controls.Add(Me.listErrores)
        Me.tabErrores.ImageIndex = 12
        Me.tabErrores.Location = New System.Drawing.Point(4, 26)
        Me.tabErrores.Name = "tabErrores"
        Me.tabErrores.Padding = New System.Windows.Forms.Padding(3)
        Me.tabErrores.Size = New System.Drawing.Size(568, 393)
        Me.tabErrores.TabIndex = 1
        Me.tabErrores.Text = "Errores"
        Me.tabErrores.UseVisualStyleBackColor = True
        '
        'listErrores
        '
        Me.listErrores.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.listErrores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listErrores.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listErrores.LargeImageList = Me.ImageList
        Me.listErrores.Location = New System.Drawing.Point(3, 3)
        Me.listErrores.Name = "listErrores"
        Me.listErrores.Size = New System.Drawing.Size(562, 387)
        Me.listErrores.SmallImageList = Me.ImageList
        Me.listErrores.TabIndex = 10
        Me.listErrores.UseCompatibleStateImageBehavior = False
        Me.listErrores.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Estado"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Descripción"
        Me.ColumnHeader2.Width = 350
        '
        'pbar
        '
        Me.pbar.BackgroundStyle.Class = ""
        Me.pbar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pbar.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbar.Location = New System.Drawing.Point(468, 0)
        Me.pbar.MarqueeAnimationSpeed = 50
        Me.pbar.Name = "pbar"
        Me.pbar.ProgressType = DevComponents.DotNetBar.eProgressItemType.Marquee
        Me.pbar.Size = New System.Drawing.Size(129, 50)
        Me.pbar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pbar.TabIndex = 32
        Me.pbar.Visible = False
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL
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
        Me.dgBase.Location = New System.Drawing.Point(0, 20)
        Me.dgBase.MultiSelect = False
        Me.dgBase.Name = "dgBase"
        Me.dgBase.ReadOnly = True
        Me.dgBase.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBase.Size = New System.Drawing.Size(582, 409)
        Me.dgBase.TabIndex = 6
        '
        'imagen
        '
        Me.imagen.HeaderText = ""
        Me.imagen.Image = CType(resources.GetObject("imagen.Image"), System.Drawing.Image)
        Me.imagen.Name = "imagen"
        Me.imagen.ReadOnly = True
        Me.imagen.Width = 50
        '
        'txtBuscar
        '
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.Incremental
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(0, 0)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(582, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 5
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.TextoLibre
        '
        'dsFormBackup
        '
        Me.dsFormBackup.DataSetName = "dsBackup"
        Me.dsFormBackup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 414)
        Me.Name = "frmBackup"
        Me.Text = "frmBackup"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabFicha2.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEstado.ResumeLayout(False)
        Me.tabMensajes.ResumeLayout(False)
        Me.tabErrores.ResumeLayout(False)
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormBackup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NetLog As NetComponentes.NetLog
    Friend WithEvents tabEstado As System.Windows.Forms.TabControl
    Friend WithEvents tabMensajes As System.Windows.Forms.TabPage
    Friend WithEvents listEstado As System.Windows.Forms.ListView
    Friend WithEvents Estado As System.Windows.Forms.ColumnHeader
    Friend WithEvents Descripcion As System.Windows.Forms.ColumnHeader
    Friend WithEvents tabErrores As System.Windows.Forms.TabPage
    Friend WithEvents listErrores As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents bWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents pbar As DevComponents.DotNetBar.Controls.ProgressBarX
    Protected Friend WithEvents NetBDStr As NetComponentes.NetBDStr
    Protected Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Friend WithEvents dgBase As NetComponentes.NetDataGridView
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormBackup As torrotia.dsBackup
Friend WithEvents imagen As System.Windows.Forms.DataGridViewImageColumn

End Class
