<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCtasCtesLiquidaciones_acobrar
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCtasCtesLiquidaciones_acobrar))
        Me.bnACobrar = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregar = New System.Windows.Forms.ToolStripButton
        Me.editar = New System.Windows.Forms.ToolStripButton
        Me.eliminar = New System.Windows.Forms.ToolStripButton
        Me.lblTotal = New NetComponentes.NetLabel(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.dgComprobantesAfectadosaCobrar = New NetComponentes.NetDataGridView(Me.components)
        Me.imagencomprobantes = New System.Windows.Forms.DataGridViewImageColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.boxPuestos = New NetComponentes.NetComboBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.boxTiposComprobantes = New NetComponentes.NetComboBox(Me.components)
        Me.NetLog = New NetComponentes.NetLog(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnACobrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnACobrar.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgComprobantesAfectadosaCobrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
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
        Me.Bar1.Size = New System.Drawing.Size(701, 50)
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
        Me.ImageList.Images.SetKeyName(16, "bullet-edit-icon.png")
        Me.ImageList.Images.SetKeyName(17, "bullet-white-icon.png")
        '
        'tabFicha2
        '
        Me.tabFicha2.Size = New System.Drawing.Size(582, 439)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.TableLayoutPanel2)
        Me.tabGeneral.Size = New System.Drawing.Size(687, 370)
        '
        'bnACobrar
        '
        Me.bnACobrar.AddNewItem = Nothing
        Me.bnACobrar.CountItem = Nothing
        Me.bnACobrar.DeleteItem = Nothing
        Me.bnACobrar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregar, Me.editar, Me.eliminar})
        Me.bnACobrar.Location = New System.Drawing.Point(0, 0)
        Me.bnACobrar.MoveFirstItem = Nothing
        Me.bnACobrar.MoveLastItem = Nothing
        Me.bnACobrar.MoveNextItem = Nothing
        Me.bnACobrar.MovePreviousItem = Nothing
        Me.bnACobrar.Name = "bnACobrar"
        Me.bnACobrar.PositionItem = Nothing
        Me.bnACobrar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnACobrar.Size = New System.Drawing.Size(675, 25)
        Me.bnACobrar.TabIndex = 34
        Me.bnACobrar.Text = "BindingNavigator1"
        '
        'agregar
        '
        Me.agregar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.agregar.Image = CType(resources.GetObject("agregar.Image"), System.Drawing.Image)
        Me.agregar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.agregar.Name = "agregar"
        Me.agregar.Size = New System.Drawing.Size(23, 22)
        Me.agregar.Text = "Agregar"
        Me.agregar.Visible = False
        '
        'editar
        '
        Me.editar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.editar.Image = CType(resources.GetObject("editar.Image"), System.Drawing.Image)
        Me.editar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editar.Name = "editar"
        Me.editar.Size = New System.Drawing.Size(23, 22)
        Me.editar.Text = "Editar"
        '
        'eliminar
        '
        Me.eliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.eliminar.Image = CType(resources.GetObject("eliminar.Image"), System.Drawing.Image)
        Me.eliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.eliminar.Name = "eliminar"
        Me.eliminar.Size = New System.Drawing.Size(23, 22)
        Me.eliminar.Text = "Eliminar"
        Me.eliminar.Visible = False
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.Pink
        '
        '
        '
        Me.lblTotal.BackgroundStyle.Class = ""
        Me.lblTotal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(0, 25)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(675, 21)
        Me.lblTotal.TabIndex = 35
        Me.lblTotal.Text = "0"
        Me.lblTotal.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(681, 364)
        Me.TableLayoutPanel2.TabIndex = 37
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.dgComprobantesAfectadosaCobrar)
        Me.Panel1.Controls.Add(Me.lblTotal)
        Me.Panel1.Controls.Add(Me.bnACobrar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 83)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(675, 278)
        Me.Panel1.TabIndex = 0
        '
        'dgComprobantesAfectadosaCobrar
        '
        Me.dgComprobantesAfectadosaCobrar.AllowUserToAddRows = False
        Me.dgComprobantesAfectadosaCobrar.AllowUserToDeleteRows = False
        Me.dgComprobantesAfectadosaCobrar.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgComprobantesAfectadosaCobrar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgComprobantesAfectadosaCobrar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgComprobantesAfectadosaCobrar.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagencomprobantes})
        Me.dgComprobantesAfectadosaCobrar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgComprobantesAfectadosaCobrar.Location = New System.Drawing.Point(0, 46)
        Me.dgComprobantesAfectadosaCobrar.MultiSelect = False
        Me.dgComprobantesAfectadosaCobrar.Name = "dgComprobantesAfectadosaCobrar"
        Me.dgComprobantesAfectadosaCobrar.ReadOnly = True
        Me.dgComprobantesAfectadosaCobrar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComprobantesAfectadosaCobrar.Size = New System.Drawing.Size(675, 232)
        Me.dgComprobantesAfectadosaCobrar.TabIndex = 37
        '
        'imagencomprobantes
        '
        Me.imagencomprobantes.HeaderText = ""
        Me.imagencomprobantes.Image = CType(resources.GetObject("imagencomprobantes.Image"), System.Drawing.Image)
        Me.imagencomprobantes.Name = "imagencomprobantes"
        Me.imagencomprobantes.ReadOnly = True
        Me.imagencomprobantes.Width = 50
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.boxPuestos)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.boxTiposComprobantes)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(675, 74)
        Me.Panel2.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(163, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Puesto:"
        '
        'boxPuestos
        '
        Me.boxPuestos.BackColor = System.Drawing.Color.White
        Me.boxPuestos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPuestos.EsRequerido = True
        Me.boxPuestos.FormattingEnabled = True
        Me.boxPuestos.Location = New System.Drawing.Point(208, 12)
        Me.boxPuestos.ModoBusqueda = False
        Me.boxPuestos.Name = "boxPuestos"
        Me.boxPuestos.Size = New System.Drawing.Size(285, 21)
        Me.boxPuestos.TabIndex = 58
        Me.boxPuestos.TablaCampo = Nothing
        Me.boxPuestos.TablaNombre = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(134, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Comprobante:"
        '
        'boxTiposComprobantes
        '
        Me.boxTiposComprobantes.BackColor = System.Drawing.Color.White
        Me.boxTiposComprobantes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposComprobantes.EsRequerido = True
        Me.boxTiposComprobantes.FormattingEnabled = True
        Me.boxTiposComprobantes.Location = New System.Drawing.Point(208, 39)
        Me.boxTiposComprobantes.ModoBusqueda = False
        Me.boxTiposComprobantes.Name = "boxTiposComprobantes"
        Me.boxTiposComprobantes.Size = New System.Drawing.Size(285, 21)
        Me.boxTiposComprobantes.TabIndex = 56
        Me.boxTiposComprobantes.TablaCampo = Nothing
        Me.boxTiposComprobantes.TablaNombre = Nothing
        '
        'frmCtasCtesLiquidaciones_acobrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 474)
        Me.Name = "frmCtasCtesLiquidaciones_acobrar"
        Me.Text = "frmCtasCtesLiquidaciones_acobrar"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnACobrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnACobrar.ResumeLayout(False)
        Me.bnACobrar.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgComprobantesAfectadosaCobrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTotal As NetComponentes.NetLabel
    Friend WithEvents bnACobrar As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents editar As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dgComprobantesAfectadosaCobrar As NetComponentes.NetDataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents boxTiposComprobantes As NetComponentes.NetComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents boxPuestos As NetComponentes.NetComboBox
    Friend WithEvents imagencomprobantes As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents NetLog As NetComponentes.NetLog
End Class
