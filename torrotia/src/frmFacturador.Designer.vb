<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturador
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
        Me.components = New System.ComponentModel.Container()
        Me.pnlCabecera = New System.Windows.Forms.Panel()
        Me.lblPuesto = New System.Windows.Forms.Label()
        Me.lblPersona = New System.Windows.Forms.Label()
        Me.boxPersonas = New NetComponentes.NetComboBox(Me.components)
        Me.lblTipoComprobante = New System.Windows.Forms.Label()
        Me.boxTiposComprobantes = New NetComponentes.NetComboBox(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAgregar = New NetComponentes.NetButton(Me.components)
        Me.btnEditar = New NetComponentes.NetButton(Me.components)
        Me.btnEliminar = New NetComponentes.NetButton(Me.components)
        Me.btnPagos = New NetComponentes.NetButton(Me.components)
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.dgBase = New NetComponentes.NetDataGridView(Me.components)
        Me.dgComprobantesDetalles = New NetComponentes.NetDataGridView(Me.components)
        Me.pnlTotales = New System.Windows.Forms.Panel()
        Me.lblImpBruto = New System.Windows.Forms.Label()
        Me.lblImpDescuento = New System.Windows.Forms.Label()
        Me.lblImpAlicuota = New System.Windows.Forms.Label()
        Me.lblImpTotal = New System.Windows.Forms.Label()
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.dsFormFacturador = New torrotia.dsFacturador()
        Me.pnlCabecera.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComprobantesDetalles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTotales.SuspendLayout()
        CType(Me.dsFormFacturador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCabecera
        '
        Me.pnlCabecera.Controls.Add(Me.lblPuesto)
        Me.pnlCabecera.Controls.Add(Me.lblPersona)
        Me.pnlCabecera.Controls.Add(Me.boxPersonas)
        Me.pnlCabecera.Controls.Add(Me.lblTipoComprobante)
        Me.pnlCabecera.Controls.Add(Me.boxTiposComprobantes)
        Me.pnlCabecera.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCabecera.Name = "pnlCabecera"
        Me.pnlCabecera.Size = New System.Drawing.Size(760, 64)
        Me.pnlCabecera.TabIndex = 0
        '
        'lblPuesto
        '
        Me.lblPuesto.AutoSize = True
        Me.lblPuesto.Location = New System.Drawing.Point(8, 8)
        Me.lblPuesto.Name = "lblPuesto"
        Me.lblPuesto.TabIndex = 0
        Me.lblPuesto.Text = "Puesto:"
        '
        'lblPersona
        '
        Me.lblPersona.AutoSize = True
        Me.lblPersona.Location = New System.Drawing.Point(8, 36)
        Me.lblPersona.Name = "lblPersona"
        Me.lblPersona.TabIndex = 1
        Me.lblPersona.Text = "Cliente:"
        '
        'boxPersonas
        '
        Me.boxPersonas.BackColor = System.Drawing.Color.White
        Me.boxPersonas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPersonas.EsRequerido = False
        Me.boxPersonas.FormattingEnabled = True
        Me.boxPersonas.Location = New System.Drawing.Point(70, 33)
        Me.boxPersonas.ModoBusqueda = False
        Me.boxPersonas.Name = "boxPersonas"
        Me.boxPersonas.Size = New System.Drawing.Size(280, 21)
        Me.boxPersonas.TabIndex = 2
        Me.boxPersonas.TablaCampo = Nothing
        Me.boxPersonas.TablaNombre = Nothing
        '
        'lblTipoComprobante
        '
        Me.lblTipoComprobante.AutoSize = True
        Me.lblTipoComprobante.Location = New System.Drawing.Point(370, 36)
        Me.lblTipoComprobante.Name = "lblTipoComprobante"
        Me.lblTipoComprobante.TabIndex = 3
        Me.lblTipoComprobante.Text = "Comprobante:"
        '
        'boxTiposComprobantes
        '
        Me.boxTiposComprobantes.BackColor = System.Drawing.Color.White
        Me.boxTiposComprobantes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposComprobantes.EsRequerido = True
        Me.boxTiposComprobantes.FormattingEnabled = True
        Me.boxTiposComprobantes.Location = New System.Drawing.Point(450, 33)
        Me.boxTiposComprobantes.ModoBusqueda = False
        Me.boxTiposComprobantes.Name = "boxTiposComprobantes"
        Me.boxTiposComprobantes.Size = New System.Drawing.Size(280, 21)
        Me.boxTiposComprobantes.TabIndex = 4
        Me.boxTiposComprobantes.TablaCampo = Nothing
        Me.boxTiposComprobantes.TablaNombre = Nothing
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnAgregar, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEditar, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEliminar, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPagos, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSalir, 4, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(760, 36)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'btnAgregar
        '
        Me.btnAgregar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAgregar.Bloqueado = False
        Me.btnAgregar.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnAgregar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnAgregar.ProcesoNombre = "btnAgregar"
        Me.btnAgregar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnAgregar.TabIndex = 0
        Me.btnAgregar.TeclaAbreviada = Nothing
        Me.btnAgregar.Text = "&Agregar"
        '
        'btnEditar
        '
        Me.btnEditar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEditar.Bloqueado = False
        Me.btnEditar.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnEditar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnEditar.ProcesoNombre = "btnEditar"
        Me.btnEditar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnEditar.TabIndex = 1
        Me.btnEditar.TeclaAbreviada = Nothing
        Me.btnEditar.Text = "&Editar"
        '
        'btnEliminar
        '
        Me.btnEliminar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEliminar.Bloqueado = False
        Me.btnEliminar.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnEliminar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnEliminar.ProcesoNombre = "btnEliminar"
        Me.btnEliminar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnEliminar.TabIndex = 2
        Me.btnEliminar.TeclaAbreviada = Nothing
        Me.btnEliminar.Text = "E&liminar"
        '
        'btnPagos
        '
        Me.btnPagos.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPagos.Bloqueado = False
        Me.btnPagos.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnPagos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPagos.Name = "btnPagos"
        Me.btnPagos.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnPagos.ProcesoNombre = "btnPagos"
        Me.btnPagos.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnPagos.TabIndex = 3
        Me.btnPagos.TeclaAbreviada = Nothing
        Me.btnPagos.Text = "&Pagos y emisión"
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnSalir.TabIndex = 4
        Me.btnSalir.TeclaAbreviada = Nothing
        Me.btnSalir.Text = "&Salir"
        '
        'dgBase
        '
        Me.dgBase.AllowUserToAddRows = False
        Me.dgBase.AllowUserToDeleteRows = False
        Me.dgBase.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgBase.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgBase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBase.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgBase.MultiSelect = False
        Me.dgBase.Name = "dgBase"
        Me.dgBase.ReadOnly = True
        Me.dgBase.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBase.TabIndex = 2
        Me.dgBase.Size = New System.Drawing.Size(760, 180)
        '
        'dgComprobantesDetalles
        '
        Me.dgComprobantesDetalles.AllowUserToAddRows = False
        Me.dgComprobantesDetalles.AllowUserToDeleteRows = False
        Me.dgComprobantesDetalles.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgComprobantesDetalles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgComprobantesDetalles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgComprobantesDetalles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgComprobantesDetalles.MultiSelect = False
        Me.dgComprobantesDetalles.Name = "dgComprobantesDetalles"
        Me.dgComprobantesDetalles.ReadOnly = True
        Me.dgComprobantesDetalles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComprobantesDetalles.TabIndex = 3
        '
        'pnlTotales
        '
        Me.pnlTotales.Controls.Add(Me.lblImpBruto)
        Me.pnlTotales.Controls.Add(Me.lblImpDescuento)
        Me.pnlTotales.Controls.Add(Me.lblImpAlicuota)
        Me.pnlTotales.Controls.Add(Me.lblImpTotal)
        Me.pnlTotales.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlTotales.Name = "pnlTotales"
        Me.pnlTotales.Size = New System.Drawing.Size(760, 30)
        Me.pnlTotales.TabIndex = 4
        '
        'lblImpBruto
        '
        Me.lblImpBruto.AutoSize = True
        Me.lblImpBruto.Location = New System.Drawing.Point(8, 8)
        Me.lblImpBruto.Name = "lblImpBruto"
        Me.lblImpBruto.TabIndex = 0
        Me.lblImpBruto.Text = "Subtotal: 0"
        '
        'lblImpDescuento
        '
        Me.lblImpDescuento.AutoSize = True
        Me.lblImpDescuento.Location = New System.Drawing.Point(190, 8)
        Me.lblImpDescuento.Name = "lblImpDescuento"
        Me.lblImpDescuento.TabIndex = 1
        Me.lblImpDescuento.Text = "Descuentos: 0"
        '
        'lblImpAlicuota
        '
        Me.lblImpAlicuota.AutoSize = True
        Me.lblImpAlicuota.Location = New System.Drawing.Point(380, 8)
        Me.lblImpAlicuota.Name = "lblImpAlicuota"
        Me.lblImpAlicuota.TabIndex = 2
        Me.lblImpAlicuota.Text = "IVA: 0"
        '
        'lblImpTotal
        '
        Me.lblImpTotal.AutoSize = True
        Me.lblImpTotal.Location = New System.Drawing.Point(570, 8)
        Me.lblImpTotal.Name = "lblImpTotal"
        Me.lblImpTotal.TabIndex = 3
        Me.lblImpTotal.Text = "Total: 0"
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
        '
        'dsFormFacturador
        '
        Me.dsFormFacturador.DataSetName = "dsFacturador"
        Me.dsFormFacturador.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmFacturador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.dgComprobantesDetalles)
        Me.Controls.Add(Me.pnlTotales)
        Me.Controls.Add(Me.dgBase)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.pnlCabecera)
        Me.Name = "frmFacturador"
        Me.Text = "Facturador / "
        Me.pnlCabecera.ResumeLayout(False)
        Me.pnlCabecera.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComprobantesDetalles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTotales.ResumeLayout(False)
        Me.pnlTotales.PerformLayout()
        CType(Me.dsFormFacturador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlCabecera As System.Windows.Forms.Panel
    Friend WithEvents lblPuesto As System.Windows.Forms.Label
    Friend WithEvents lblPersona As System.Windows.Forms.Label
    Protected Friend WithEvents boxPersonas As NetComponentes.NetComboBox
    Friend WithEvents lblTipoComprobante As System.Windows.Forms.Label
    Protected Friend WithEvents boxTiposComprobantes As NetComponentes.NetComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnAgregar As NetComponentes.NetButton
    Friend WithEvents btnEditar As NetComponentes.NetButton
    Friend WithEvents btnEliminar As NetComponentes.NetButton
    Friend WithEvents btnPagos As NetComponentes.NetButton
    Friend WithEvents btnSalir As NetComponentes.NetButton
    Protected Friend WithEvents dgBase As NetComponentes.NetDataGridView
    Protected Friend WithEvents dgComprobantesDetalles As NetComponentes.NetDataGridView
    Friend WithEvents pnlTotales As System.Windows.Forms.Panel
    Friend WithEvents lblImpBruto As System.Windows.Forms.Label
    Friend WithEvents lblImpDescuento As System.Windows.Forms.Label
    Friend WithEvents lblImpAlicuota As System.Windows.Forms.Label
    Friend WithEvents lblImpTotal As System.Windows.Forms.Label
    Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Protected Friend WithEvents dsFormFacturador As torrotia.dsFacturador
End Class
