<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFuentesBusquedas
    Inherits torrotia.frmFomBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFuentesBusquedas))
        Dim CharStyle1 As NetComponentes.NetRichTextBox.CharStyle = New NetComponentes.NetRichTextBox.CharStyle()
        Dim ParaLineSpacing1 As NetComponentes.NetRichTextBox.ParaLineSpacing = New NetComponentes.NetRichTextBox.ParaLineSpacing()
        Dim ParaListStyle1 As NetComponentes.NetRichTextBox.ParaListStyle = New NetComponentes.NetRichTextBox.ParaListStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tabBuscar = New System.Windows.Forms.TabControl()
        Me.tbBuscar = New System.Windows.Forms.TabPage()
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.tabResultado = New System.Windows.Forms.TabControl()
        Me.tbResultado = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.tvFuentes = New System.Windows.Forms.TreeView()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tabTextos = New System.Windows.Forms.TabControl()
        Me.tbTextos = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.dgTextos = New NetComponentes.NetDataGridView(Me.components)
        Me.imagentextos = New System.Windows.Forms.DataGridViewImageColumn()
        Me.checkseleccionado = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.bnTextos = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tsbSeleccionar = New System.Windows.Forms.ToolStripButton()
        Me.tsbAgregaranotas = New System.Windows.Forms.ToolStripButton()
        Me.txtTexto = New NetComponentes.NetRichTextBox(Me.components)
        Me.tsFuncionesBasicas = New System.Windows.Forms.ToolStrip()
        Me.tsbCopiar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbPageSetting = New System.Windows.Forms.ToolStripButton()
        Me.tsbPreview = New System.Windows.Forms.ToolStripButton()
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbZoomIn = New System.Windows.Forms.ToolStripButton()
        Me.tsbZoomOut = New System.Windows.Forms.ToolStripButton()
        Me.tstxtZoomFactor = New System.Windows.Forms.ToolStripTextBox()
        Me.tbAdjuntos = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.dgAdjuntos = New NetComponentes.NetDataGridView(Me.components)
        Me.imagentextosadjuntos = New System.Windows.Forms.DataGridViewImageColumn()
        Me.imagentipo = New System.Windows.Forms.DataGridViewImageColumn()
        Me.wbPdf = New System.Windows.Forms.WebBrowser()
        Me.bnAdjuntos = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.adjuntoverarchivo = New System.Windows.Forms.ToolStripButton()
        Me.adjuntoagregar = New System.Windows.Forms.ToolStripButton()
        Me.adjuntoeditar = New System.Windows.Forms.ToolStripButton()
        Me.adjuntoeliminar = New System.Windows.Forms.ToolStripButton()
        Me.guardarcomo = New System.Windows.Forms.ToolStripButton()
        Me.dsFormFuentes = New torrotia.dsFuentes()
        Me.bw = New System.ComponentModel.BackgroundWorker()
        Me.PrintDialog = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.pgSetting = New System.Windows.Forms.PageSetupDialog()
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog()
        Me.NetArchivos = New NetComponentes.NetManejodeArchivos(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tabBuscar.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabResultado.SuspendLayout()
        Me.tbResultado.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabTextos.SuspendLayout()
        Me.tbTextos.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgTextos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnTextos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnTextos.SuspendLayout()
        Me.tsFuncionesBasicas.SuspendLayout()
        Me.tbAdjuntos.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.dgAdjuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnAdjuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnAdjuntos.SuspendLayout()
        CType(Me.dsFormFuentes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ImageList.Images.SetKeyName(15, "book-icon.png")
        Me.ImageList.Images.SetKeyName(16, "book-spelling-icon.png")
        Me.ImageList.Images.SetKeyName(17, "bookmark-red-icon.png")
        Me.ImageList.Images.SetKeyName(18, "check-box-icon.png")
        Me.ImageList.Images.SetKeyName(19, "uncheck-box-icon.PNG")
        '
        'btnSalir
        '
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSalir.Location = New System.Drawing.Point(1000, 0)
        Me.btnSalir.Text = "&Salir"
        '
        'btnSoporte
        '
        Me.btnSoporte.Image = CType(resources.GetObject("btnSoporte.Image"), System.Drawing.Image)
        Me.btnSoporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSoporte.Location = New System.Drawing.Point(950, 0)
        Me.btnSoporte.Text = "&Soporte"
        '
        'btnAyuda
        '
        Me.btnAyuda.Image = CType(resources.GetObject("btnAyuda.Image"), System.Drawing.Image)
        Me.btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAyuda.Location = New System.Drawing.Point(900, 0)
        Me.btnAyuda.Text = "&Ayuda"
        '
        'btnReporte
        '
        Me.btnReporte.Enabled = True
        Me.btnReporte.Image = CType(resources.GetObject("btnReporte.Image"), System.Drawing.Image)
        Me.btnReporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnReporte.Location = New System.Drawing.Point(850, 0)
        Me.btnReporte.Text = "&Reporte"
        '
        'btnRefrescar
        '
        Me.btnRefrescar.Enabled = True
        Me.btnRefrescar.Image = CType(resources.GetObject("btnRefrescar.Image"), System.Drawing.Image)
        Me.btnRefrescar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRefrescar.Text = "&Refrescar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Enabled = True
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEliminar.Location = New System.Drawing.Point(750, 0)
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.Visible = False
        '
        'btnCancelar
        '
        Me.btnCancelar.Enabled = True
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCancelar.Location = New System.Drawing.Point(700, 0)
        Me.btnCancelar.Text = "&Cancelar"
        Me.btnCancelar.Visible = False
        '
        'btnGuardar
        '
        Me.btnGuardar.Enabled = True
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnGuardar.Location = New System.Drawing.Point(650, 0)
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.Visible = False
        '
        'btnEditar
        '
        Me.btnEditar.Enabled = True
        Me.btnEditar.Image = CType(resources.GetObject("btnEditar.Image"), System.Drawing.Image)
        Me.btnEditar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEditar.Location = New System.Drawing.Point(600, 0)
        Me.btnEditar.Text = "&Editar"
        Me.btnEditar.Visible = False
        '
        'btnDuplicar
        '
        Me.btnDuplicar.Enabled = True
        Me.btnDuplicar.Image = CType(resources.GetObject("btnDuplicar.Image"), System.Drawing.Image)
        Me.btnDuplicar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnDuplicar.Location = New System.Drawing.Point(550, 0)
        Me.btnDuplicar.Text = "&Duplicar"
        Me.btnDuplicar.Visible = False
        '
        'btnAgregar
        '
        Me.btnAgregar.Enabled = True
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAgregar.Location = New System.Drawing.Point(500, 0)
        Me.btnAgregar.Text = "&Agregar"
        Me.btnAgregar.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.tabBuscar, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tabResultado, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(785, 409)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'tabBuscar
        '
        Me.tabBuscar.Controls.Add(Me.tbBuscar)
        Me.tabBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBuscar.Location = New System.Drawing.Point(3, 3)
        Me.tabBuscar.Multiline = True
        Me.tabBuscar.Name = "tabBuscar"
        Me.tabBuscar.SelectedIndex = 0
        Me.tabBuscar.Size = New System.Drawing.Size(779, 47)
        Me.tabBuscar.TabIndex = 5
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        Me.tbBuscar.Location = New System.Drawing.Point(4, 22)
        Me.tbBuscar.Name = "tbBuscar"
        Me.tbBuscar.Size = New System.Drawing.Size(771, 21)
        Me.tbBuscar.TabIndex = 0
        Me.tbBuscar.Text = "Buscar     "
        Me.tbBuscar.UseVisualStyleBackColor = True
        '
        'txtBuscar
        '
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.General
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(0, 0)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(771, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 7
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.Select
        '
        'tabResultado
        '
        Me.tabResultado.Controls.Add(Me.tbResultado)
        Me.tabResultado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabResultado.Location = New System.Drawing.Point(3, 56)
        Me.tabResultado.Name = "tabResultado"
        Me.tabResultado.SelectedIndex = 0
        Me.tabResultado.Size = New System.Drawing.Size(779, 350)
        Me.tabResultado.TabIndex = 6
        '
        'tbResultado
        '
        Me.tbResultado.Controls.Add(Me.TableLayoutPanel2)
        Me.tbResultado.Location = New System.Drawing.Point(4, 22)
        Me.tbResultado.Name = "tbResultado"
        Me.tbResultado.Padding = New System.Windows.Forms.Padding(3)
        Me.tbResultado.Size = New System.Drawing.Size(771, 324)
        Me.tbResultado.TabIndex = 1
        Me.tbResultado.Text = "Resultado"
        Me.tbResultado.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.81699!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.18301!))
        Me.TableLayoutPanel2.Controls.Add(Me.tvFuentes, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(765, 318)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'tvFuentes
        '
        Me.tvFuentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvFuentes.ImageIndex = 15
        Me.tvFuentes.ImageList = Me.ImageList
        Me.tvFuentes.Location = New System.Drawing.Point(3, 3)
        Me.tvFuentes.Name = "tvFuentes"
        Me.tvFuentes.SelectedImageIndex = 16
        Me.tvFuentes.Size = New System.Drawing.Size(267, 312)
        Me.tvFuentes.TabIndex = 1
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(276, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 312.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(486, 312)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.tabTextos)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(480, 306)
        Me.Panel2.TabIndex = 1
        '
        'tabTextos
        '
        Me.tabTextos.Controls.Add(Me.tbTextos)
        Me.tabTextos.Controls.Add(Me.tbAdjuntos)
        Me.tabTextos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabTextos.Location = New System.Drawing.Point(0, 0)
        Me.tabTextos.Name = "tabTextos"
        Me.tabTextos.SelectedIndex = 0
        Me.tabTextos.Size = New System.Drawing.Size(480, 306)
        Me.tabTextos.TabIndex = 36
        '
        'tbTextos
        '
        Me.tbTextos.Controls.Add(Me.SplitContainer1)
        Me.tbTextos.Location = New System.Drawing.Point(4, 22)
        Me.tbTextos.Name = "tbTextos"
        Me.tbTextos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbTextos.Size = New System.Drawing.Size(472, 280)
        Me.tbTextos.TabIndex = 0
        Me.tbTextos.Text = "Textos"
        Me.tbTextos.UseVisualStyleBackColor = True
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgTextos)
        Me.SplitContainer1.Panel1.Controls.Add(Me.bnTextos)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtTexto)
        Me.SplitContainer1.Panel2.Controls.Add(Me.tsFuncionesBasicas)
        Me.SplitContainer1.Size = New System.Drawing.Size(466, 274)
        Me.SplitContainer1.SplitterDistance = 142
        Me.SplitContainer1.TabIndex = 0
        '
        'dgTextos
        '
        Me.dgTextos.AllowUserToAddRows = False
        Me.dgTextos.AllowUserToDeleteRows = False
        Me.dgTextos.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgTextos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgTextos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTextos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagentextos, Me.checkseleccionado})
        Me.dgTextos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgTextos.Location = New System.Drawing.Point(0, 25)
        Me.dgTextos.MultiSelect = False
        Me.dgTextos.Name = "dgTextos"
        Me.dgTextos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTextos.Size = New System.Drawing.Size(466, 117)
        Me.dgTextos.TabIndex = 38
        '
        'imagentextos
        '
        Me.imagentextos.HeaderText = ""
        Me.imagentextos.Image = CType(resources.GetObject("imagentextos.Image"), System.Drawing.Image)
        Me.imagentextos.Name = "imagentextos"
        Me.imagentextos.Width = 50
        '
        'checkseleccionado
        '
        Me.checkseleccionado.HeaderText = ""
        Me.checkseleccionado.Name = "checkseleccionado"
        Me.checkseleccionado.Width = 50
        '
        'bnTextos
        '
        Me.bnTextos.AddNewItem = Nothing
        Me.bnTextos.CountItem = Nothing
        Me.bnTextos.DeleteItem = Nothing
        Me.bnTextos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSeleccionar, Me.tsbAgregaranotas})
        Me.bnTextos.Location = New System.Drawing.Point(0, 0)
        Me.bnTextos.MoveFirstItem = Nothing
        Me.bnTextos.MoveLastItem = Nothing
        Me.bnTextos.MoveNextItem = Nothing
        Me.bnTextos.MovePreviousItem = Nothing
        Me.bnTextos.Name = "bnTextos"
        Me.bnTextos.PositionItem = Nothing
        Me.bnTextos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnTextos.Size = New System.Drawing.Size(466, 25)
        Me.bnTextos.TabIndex = 37
        Me.bnTextos.Text = "Fuentes"
        '
        'tsbSeleccionar
        '
        Me.tsbSeleccionar.CheckOnClick = True
        Me.tsbSeleccionar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSeleccionar.Image = CType(resources.GetObject("tsbSeleccionar.Image"), System.Drawing.Image)
        Me.tsbSeleccionar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSeleccionar.Name = "tsbSeleccionar"
        Me.tsbSeleccionar.Size = New System.Drawing.Size(23, 22)
        Me.tsbSeleccionar.Text = "Seleccionar"
        '
        'tsbAgregaranotas
        '
        Me.tsbAgregaranotas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAgregaranotas.Image = CType(resources.GetObject("tsbAgregaranotas.Image"), System.Drawing.Image)
        Me.tsbAgregaranotas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAgregaranotas.Name = "tsbAgregaranotas"
        Me.tsbAgregaranotas.Size = New System.Drawing.Size(23, 22)
        Me.tsbAgregaranotas.Text = "Agregar a notas"
        '
        'txtTexto
        '
        Me.txtTexto.AcceptsTab = True
        Me.txtTexto.BackColor = System.Drawing.Color.White
        Me.txtTexto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTexto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTexto.Location = New System.Drawing.Point(0, 25)
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.ReadOnly = True
        CharStyle1.Bold = False
        CharStyle1.Italic = False
        CharStyle1.Link = False
        CharStyle1.Strikeout = False
        CharStyle1.Underline = False
        Me.txtTexto.SelectionCharStyle = CharStyle1
        Me.txtTexto.SelectionFont2 = New System.Drawing.Font("Microsoft Sans Serif", 0.05!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Inch)
        ParaLineSpacing1.ExactSpacing = 0
        ParaLineSpacing1.SpacingStyle = NetComponentes.NetRichTextBox.ParaLineSpacing.LineSpacingStyle.SingleSpacing
        Me.txtTexto.SelectionLineSpacing = ParaLineSpacing1
        ParaListStyle1.BulletCharCode = CType(0, Short)
        ParaListStyle1.NumberingStart = CType(0, Short)
        ParaListStyle1.Style = NetComponentes.NetRichTextBox.ParaListStyle.ListStyle.Decimal
        ParaListStyle1.Type = NetComponentes.NetRichTextBox.ParaListStyle.ListType.Unordered
        Me.txtTexto.SelectionListType = ParaListStyle1
        Me.txtTexto.SelectionOffsetType = NetComponentes.NetRichTextBox.OffsetType.Indent
        Me.txtTexto.SelectionSpaceAfter = 0
        Me.txtTexto.SelectionSpaceBefore = 0
        Me.txtTexto.Size = New System.Drawing.Size(466, 103)
        Me.txtTexto.TabIndex = 40
        Me.txtTexto.Text = ""
        '
        'tsFuncionesBasicas
        '
        Me.tsFuncionesBasicas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCopiar, Me.ToolStripSeparator4, Me.tsbPageSetting, Me.tsbPreview, Me.tsbImprimir, Me.ToolStripSeparator1, Me.tsbZoomIn, Me.tsbZoomOut, Me.tstxtZoomFactor})
        Me.tsFuncionesBasicas.Location = New System.Drawing.Point(0, 0)
        Me.tsFuncionesBasicas.Name = "tsFuncionesBasicas"
        Me.tsFuncionesBasicas.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFuncionesBasicas.Size = New System.Drawing.Size(466, 25)
        Me.tsFuncionesBasicas.TabIndex = 39
        Me.tsFuncionesBasicas.Text = "Funciones Basicas"
        '
        'tsbCopiar
        '
        Me.tsbCopiar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCopiar.Image = CType(resources.GetObject("tsbCopiar.Image"), System.Drawing.Image)
        Me.tsbCopiar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCopiar.Name = "tsbCopiar"
        Me.tsbCopiar.Size = New System.Drawing.Size(23, 22)
        Me.tsbCopiar.Text = "Copiar Texto"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'tsbPageSetting
        '
        Me.tsbPageSetting.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPageSetting.Image = CType(resources.GetObject("tsbPageSetting.Image"), System.Drawing.Image)
        Me.tsbPageSetting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPageSetting.Name = "tsbPageSetting"
        Me.tsbPageSetting.Size = New System.Drawing.Size(23, 22)
        Me.tsbPageSetting.Text = "Configuración de página"
        '
        'tsbPreview
        '
        Me.tsbPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPreview.Image = CType(resources.GetObject("tsbPreview.Image"), System.Drawing.Image)
        Me.tsbPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPreview.Name = "tsbPreview"
        Me.tsbPreview.Size = New System.Drawing.Size(23, 22)
        Me.tsbPreview.Text = "Vista preliminar"
        '
        'tsbImprimir
        '
        Me.tsbImprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbImprimir.Image = CType(resources.GetObject("tsbImprimir.Image"), System.Drawing.Image)
        Me.tsbImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbImprimir.Name = "tsbImprimir"
        Me.tsbImprimir.Size = New System.Drawing.Size(23, 22)
        Me.tsbImprimir.Text = "Imprimir"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbZoomIn
        '
        Me.tsbZoomIn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbZoomIn.Image = CType(resources.GetObject("tsbZoomIn.Image"), System.Drawing.Image)
        Me.tsbZoomIn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbZoomIn.Name = "tsbZoomIn"
        Me.tsbZoomIn.Size = New System.Drawing.Size(23, 22)
        Me.tsbZoomIn.Text = "Zoom +"
        '
        'tsbZoomOut
        '
        Me.tsbZoomOut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbZoomOut.Image = CType(resources.GetObject("tsbZoomOut.Image"), System.Drawing.Image)
        Me.tsbZoomOut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbZoomOut.Name = "tsbZoomOut"
        Me.tsbZoomOut.Size = New System.Drawing.Size(23, 22)
        Me.tsbZoomOut.Text = "Zoom -"
        '
        'tstxtZoomFactor
        '
        Me.tstxtZoomFactor.Name = "tstxtZoomFactor"
        Me.tstxtZoomFactor.Size = New System.Drawing.Size(50, 25)
        '
        'tbAdjuntos
        '
        Me.tbAdjuntos.Controls.Add(Me.SplitContainer2)
        Me.tbAdjuntos.Controls.Add(Me.bnAdjuntos)
        Me.tbAdjuntos.Location = New System.Drawing.Point(4, 22)
        Me.tbAdjuntos.Name = "tbAdjuntos"
        Me.tbAdjuntos.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAdjuntos.Size = New System.Drawing.Size(472, 280)
        Me.tbAdjuntos.TabIndex = 1
        Me.tbAdjuntos.Text = "Adjuntos"
        Me.tbAdjuntos.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgAdjuntos)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.wbPdf)
        Me.SplitContainer2.Size = New System.Drawing.Size(466, 274)
        Me.SplitContainer2.SplitterDistance = 126
        Me.SplitContainer2.TabIndex = 35
        '
        'dgAdjuntos
        '
        Me.dgAdjuntos.AllowUserToAddRows = False
        Me.dgAdjuntos.AllowUserToDeleteRows = False
        Me.dgAdjuntos.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgAdjuntos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgAdjuntos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAdjuntos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagentextosadjuntos, Me.imagentipo})
        Me.dgAdjuntos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgAdjuntos.Location = New System.Drawing.Point(0, 0)
        Me.dgAdjuntos.MultiSelect = False
        Me.dgAdjuntos.Name = "dgAdjuntos"
        Me.dgAdjuntos.ReadOnly = True
        Me.dgAdjuntos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgAdjuntos.Size = New System.Drawing.Size(466, 126)
        Me.dgAdjuntos.TabIndex = 34
        '
        'imagentextosadjuntos
        '
        Me.imagentextosadjuntos.HeaderText = ""
        Me.imagentextosadjuntos.Image = CType(resources.GetObject("imagentextosadjuntos.Image"), System.Drawing.Image)
        Me.imagentextosadjuntos.Name = "imagentextosadjuntos"
        Me.imagentextosadjuntos.ReadOnly = True
        Me.imagentextosadjuntos.Width = 50
        '
        'imagentipo
        '
        Me.imagentipo.HeaderText = ""
        Me.imagentipo.Name = "imagentipo"
        Me.imagentipo.ReadOnly = True
        '
        'wbPdf
        '
        Me.wbPdf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbPdf.Location = New System.Drawing.Point(0, 0)
        Me.wbPdf.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbPdf.Name = "wbPdf"
        Me.wbPdf.Size = New System.Drawing.Size(466, 144)
        Me.wbPdf.TabIndex = 0
        '
        'bnAdjuntos
        '
        Me.bnAdjuntos.AddNewItem = Nothing
        Me.bnAdjuntos.CountItem = Nothing
        Me.bnAdjuntos.DeleteItem = Nothing
        Me.bnAdjuntos.Enabled = False
        Me.bnAdjuntos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.adjuntoverarchivo, Me.adjuntoagregar, Me.adjuntoeditar, Me.adjuntoeliminar, Me.guardarcomo})
        Me.bnAdjuntos.Location = New System.Drawing.Point(3, 3)
        Me.bnAdjuntos.MoveFirstItem = Nothing
        Me.bnAdjuntos.MoveLastItem = Nothing
        Me.bnAdjuntos.MoveNextItem = Nothing
        Me.bnAdjuntos.MovePreviousItem = Nothing
        Me.bnAdjuntos.Name = "bnAdjuntos"
        Me.bnAdjuntos.PositionItem = Nothing
        Me.bnAdjuntos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnAdjuntos.Size = New System.Drawing.Size(466, 25)
        Me.bnAdjuntos.TabIndex = 33
        Me.bnAdjuntos.Text = "Adjuntos"
        Me.bnAdjuntos.Visible = False
        '
        'adjuntoverarchivo
        '
        Me.adjuntoverarchivo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.adjuntoverarchivo.Image = CType(resources.GetObject("adjuntoverarchivo.Image"), System.Drawing.Image)
        Me.adjuntoverarchivo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.adjuntoverarchivo.Name = "adjuntoverarchivo"
        Me.adjuntoverarchivo.Size = New System.Drawing.Size(23, 22)
        Me.adjuntoverarchivo.Text = "Ver archivo"
        '
        'adjuntoagregar
        '
        Me.adjuntoagregar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.adjuntoagregar.Image = CType(resources.GetObject("adjuntoagregar.Image"), System.Drawing.Image)
        Me.adjuntoagregar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.adjuntoagregar.Name = "adjuntoagregar"
        Me.adjuntoagregar.Size = New System.Drawing.Size(23, 22)
        Me.adjuntoagregar.Text = "Agregar"
        Me.adjuntoagregar.Visible = False
        '
        'adjuntoeditar
        '
        Me.adjuntoeditar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.adjuntoeditar.Image = CType(resources.GetObject("adjuntoeditar.Image"), System.Drawing.Image)
        Me.adjuntoeditar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.adjuntoeditar.Name = "adjuntoeditar"
        Me.adjuntoeditar.Size = New System.Drawing.Size(23, 22)
        Me.adjuntoeditar.Text = "Editar"
        Me.adjuntoeditar.Visible = False
        '
        'adjuntoeliminar
        '
        Me.adjuntoeliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.adjuntoeliminar.Image = CType(resources.GetObject("adjuntoeliminar.Image"), System.Drawing.Image)
        Me.adjuntoeliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.adjuntoeliminar.Name = "adjuntoeliminar"
        Me.adjuntoeliminar.Size = New System.Drawing.Size(23, 22)
        Me.adjuntoeliminar.Text = "Eliminar"
        Me.adjuntoeliminar.Visible = False
        '
        'guardarcomo
        '
        Me.guardarcomo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.guardarcomo.Image = CType(resources.GetObject("guardarcomo.Image"), System.Drawing.Image)
        Me.guardarcomo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.guardarcomo.Name = "guardarcomo"
        Me.guardarcomo.Size = New System.Drawing.Size(23, 22)
        Me.guardarcomo.Text = "Guardar como"
        '
        'dsFormFuentes
        '
        Me.dsFormFuentes.DataSetName = "dsFuentes"
        Me.dsFormFuentes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument
        Me.PrintDialog.UseEXDialog = True
        '
        'pgSetting
        '
        Me.pgSetting.Document = Me.PrintDocument
        Me.pgSetting.EnableMetric = True
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Document = Me.PrintDocument
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog"
        Me.PrintPreviewDialog.ShowIcon = False
        Me.PrintPreviewDialog.Visible = False
        '
        'frmFuentesBusquedas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 481)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmFuentesBusquedas"
        Me.Text = "frmFuentesBusquedas"
        Me.Controls.SetChildIndex(Me.Bar1, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.tabBuscar.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabResultado.ResumeLayout(False)
        Me.tbResultado.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.tabTextos.ResumeLayout(False)
        Me.tbTextos.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgTextos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnTextos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnTextos.ResumeLayout(False)
        Me.bnTextos.PerformLayout()
        Me.tsFuncionesBasicas.ResumeLayout(False)
        Me.tsFuncionesBasicas.PerformLayout()
        Me.tbAdjuntos.ResumeLayout(False)
        Me.tbAdjuntos.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.dgAdjuntos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnAdjuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnAdjuntos.ResumeLayout(False)
        Me.bnAdjuntos.PerformLayout()
        CType(Me.dsFormFuentes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected Friend WithEvents tabResultado As System.Windows.Forms.TabControl
    Protected Friend WithEvents tbResultado As System.Windows.Forms.TabPage
    Public WithEvents tabBuscar As System.Windows.Forms.TabControl
    Public WithEvents tbBuscar As System.Windows.Forms.TabPage
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dsFormFuentes As torrotia.dsFuentes
    Friend WithEvents tvFuentes As System.Windows.Forms.TreeView
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tabTextos As System.Windows.Forms.TabControl
    Friend WithEvents tbTextos As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents dgTextos As NetComponentes.NetDataGridView
    Friend WithEvents bnTextos As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbAdjuntos As System.Windows.Forms.TabPage
    Friend WithEvents dgAdjuntos As NetComponentes.NetDataGridView
    Friend WithEvents bnAdjuntos As System.Windows.Forms.BindingNavigator
    Friend WithEvents adjuntoagregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents adjuntoeditar As System.Windows.Forms.ToolStripButton
    Friend WithEvents adjuntoeliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents adjuntoverarchivo As System.Windows.Forms.ToolStripButton
    Friend WithEvents bw As System.ComponentModel.BackgroundWorker
    Public WithEvents tsFuncionesBasicas As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCopiar As System.Windows.Forms.ToolStripButton
    Public WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents tsbPageSetting As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbPreview As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtTexto As NetComponentes.NetRichTextBox
    Public WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Public WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Public WithEvents pgSetting As System.Windows.Forms.PageSetupDialog
    Public WithEvents PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbZoomIn As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbZoomOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tstxtZoomFactor As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbSeleccionar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAgregaranotas As System.Windows.Forms.ToolStripButton
    Friend WithEvents imagentextos As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents checkseleccionado As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents imagentextosadjuntos As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagentipo As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents NetArchivos As NetComponentes.NetManejodeArchivos
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents guardarcomo As System.Windows.Forms.ToolStripButton
    Friend WithEvents wbPdf As System.Windows.Forms.WebBrowser
End Class
