<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturadorCtasCtes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFacturadorCtasCtes))
        Me.Bar2 = New DevComponents.DotNetBar.Bar()
        Me.btnAgregar = New NetComponentes.NetButton(Me.components)
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkAgendarVencimientos = New System.Windows.Forms.CheckBox()
        Me.numImporteCuota = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtFechaInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numDias = New System.Windows.Forms.NumericUpDown()
        Me.dgCuotas = New NetComponentes.NetDataGridView(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numCuotas = New System.Windows.Forms.NumericUpDown()
        Me.numTotal = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numImporteCtaCte = New System.Windows.Forms.NumericUpDown()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dgBase = New NetComponentes.NetDataGridView(Me.components)
        Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
        Me.dsFormCtasCtes = New torrotia.dsCtasCtes()
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar2.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.numImporteCuota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgCuotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCuotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImporteCtaCte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormCtasCtes, System.ComponentModel.ISupportInitialize).BeginInit()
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
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(853, 50)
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
        Me.tabGeneral.Controls.Add(Me.TableLayoutPanel2)
        Me.tabGeneral.Controls.Add(Me.txtBuscar)
        Me.tabGeneral.Controls.Add(Me.Bar2)
        Me.tabGeneral.Size = New System.Drawing.Size(839, 403)
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.Controls.Add(Me.btnAgregar)
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.Location = New System.Drawing.Point(3, 3)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(833, 25)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Bar2.TabIndex = 79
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
        Me.btnAgregar.Location = New System.Drawing.Point(0, 0)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.PermisoIdentificador = NetComponentes.NetButton.Identificador.SinIdentificar
        Me.btnAgregar.ProcesoNombre = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(30, 25)
        Me.btnAgregar.TabIndex = 19
        Me.btnAgregar.TeclaAbreviada = Nothing
        '
        'txtBuscar
        '
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.SinIdentificar
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(3, 28)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(833, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 82
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.SinIdentificar
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 48)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 301.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(833, 352)
        Me.TableLayoutPanel2.TabIndex = 83
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkAgendarVencimientos)
        Me.Panel1.Controls.Add(Me.numImporteCuota)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.dtFechaInicio)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.numDias)
        Me.Panel1.Controls.Add(Me.dgCuotas)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.numCuotas)
        Me.Panel1.Controls.Add(Me.numTotal)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.numImporteCtaCte)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(827, 295)
        Me.Panel1.TabIndex = 80
        '
        'chkAgendarVencimientos
        '
        Me.chkAgendarVencimientos.AutoSize = True
        Me.chkAgendarVencimientos.Location = New System.Drawing.Point(350, 6)
        Me.chkAgendarVencimientos.Name = "chkAgendarVencimientos"
        Me.chkAgendarVencimientos.Size = New System.Drawing.Size(131, 17)
        Me.chkAgendarVencimientos.TabIndex = 90
        Me.chkAgendarVencimientos.Text = "Agendar vencimientos"
        Me.chkAgendarVencimientos.UseVisualStyleBackColor = True
        '
        'numImporteCuota
        '
        Me.numImporteCuota.BackColor = System.Drawing.Color.Yellow
        Me.numImporteCuota.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporteCuota.DecimalPlaces = 2
        Me.numImporteCuota.Enabled = False
        Me.numImporteCuota.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporteCuota.Location = New System.Drawing.Point(104, 33)
        Me.numImporteCuota.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporteCuota.Name = "numImporteCuota"
        Me.numImporteCuota.Size = New System.Drawing.Size(93, 22)
        Me.numImporteCuota.TabIndex = 89
        Me.numImporteCuota.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Importe cuota:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(0, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 13)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "Primer vencimiento:"
        '
        'dtFechaInicio
        '
        Me.dtFechaInicio.Location = New System.Drawing.Point(104, 61)
        Me.dtFechaInicio.Name = "dtFechaInicio"
        Me.dtFechaInicio.Size = New System.Drawing.Size(214, 20)
        Me.dtFechaInicio.TabIndex = 84
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(199, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Dias:"
        '
        'numDias
        '
        Me.numDias.BackColor = System.Drawing.Color.AliceBlue
        Me.numDias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numDias.Enabled = False
        Me.numDias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.numDias.Location = New System.Drawing.Point(236, 6)
        Me.numDias.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDias.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDias.Name = "numDias"
        Me.numDias.Size = New System.Drawing.Size(93, 22)
        Me.numDias.TabIndex = 82
        Me.numDias.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDias.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'dgCuotas
        '
        Me.dgCuotas.AllowUserToAddRows = False
        Me.dgCuotas.AllowUserToDeleteRows = False
        Me.dgCuotas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgCuotas.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgCuotas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgCuotas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCuotas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgCuotas.Location = New System.Drawing.Point(0, 87)
        Me.dgCuotas.MultiSelect = False
        Me.dgCuotas.Name = "dgCuotas"
        Me.dgCuotas.ReadOnly = True
        Me.dgCuotas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgCuotas.Size = New System.Drawing.Size(827, 208)
        Me.dgCuotas.TabIndex = 81
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Cuotas;"
        '
        'numCuotas
        '
        Me.numCuotas.BackColor = System.Drawing.Color.AliceBlue
        Me.numCuotas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numCuotas.Enabled = False
        Me.numCuotas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCuotas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.numCuotas.Location = New System.Drawing.Point(104, 5)
        Me.numCuotas.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numCuotas.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCuotas.Name = "numCuotas"
        Me.numCuotas.Size = New System.Drawing.Size(93, 22)
        Me.numCuotas.TabIndex = 22
        Me.numCuotas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numCuotas.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numTotal
        '
        Me.numTotal.BackColor = System.Drawing.Color.Pink
        Me.numTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numTotal.DecimalPlaces = 2
        Me.numTotal.Enabled = False
        Me.numTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTotal.Location = New System.Drawing.Point(714, 31)
        Me.numTotal.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTotal.Name = "numTotal"
        Me.numTotal.Size = New System.Drawing.Size(91, 22)
        Me.numTotal.TabIndex = 21
        Me.numTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(597, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Total del comprobante:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(624, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Importe Cta. Cte.:"
        '
        'numImporteCtaCte
        '
        Me.numImporteCtaCte.BackColor = System.Drawing.Color.AliceBlue
        Me.numImporteCtaCte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporteCtaCte.DecimalPlaces = 2
        Me.numImporteCtaCte.Enabled = False
        Me.numImporteCtaCte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporteCtaCte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.numImporteCtaCte.Location = New System.Drawing.Point(714, 3)
        Me.numImporteCtaCte.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporteCtaCte.Name = "numImporteCtaCte"
        Me.numImporteCtaCte.Size = New System.Drawing.Size(91, 22)
        Me.numImporteCtaCte.TabIndex = 18
        Me.numImporteCtaCte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.dgBase)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(827, 45)
        Me.Panel2.TabIndex = 81
        '
        'dgBase
        '
        Me.dgBase.AllowUserToAddRows = False
        Me.dgBase.AllowUserToDeleteRows = False
        Me.dgBase.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgBase.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgBase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBase.Location = New System.Drawing.Point(0, 0)
        Me.dgBase.MultiSelect = False
        Me.dgBase.Name = "dgBase"
        Me.dgBase.ReadOnly = True
        Me.dgBase.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBase.Size = New System.Drawing.Size(827, 45)
        Me.dgBase.TabIndex = 80
        '
        'dsFormCtasCtes
        '
        Me.dsFormCtasCtes.DataSetName = "dsCtasCtes"
        Me.dsFormCtasCtes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.SqlConnector
        '
        'frmFacturadorCtasCtes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 507)
        Me.Name = "frmFacturadorCtasCtes"
        Me.Text = "frmFacturadorCtasCtes"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar2.ResumeLayout(False)
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.numImporteCuota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgCuotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCuotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImporteCtaCte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormCtasCtes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Public WithEvents btnAgregar As NetComponentes.NetButton
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numImporteCtaCte As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dgBase As NetComponentes.NetDataGridView
    Friend WithEvents NetBDStr As NetComponentes.NetBDStr
    Friend WithEvents dsFormCtasCtes As torrotia.dsCtasCtes
    Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numTotal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numCuotas As System.Windows.Forms.NumericUpDown
    Friend WithEvents dgCuotas As NetComponentes.NetDataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numDias As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtFechaInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numImporteCuota As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkAgendarVencimientos As System.Windows.Forms.CheckBox
End Class
