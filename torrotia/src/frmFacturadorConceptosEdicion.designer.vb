<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturadorConceptosEdicion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFacturadorConceptosEdicion))
        Me.txtConcepto = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numImporteAlicuotaxCantidad = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numImporteNetoConIvaxCantidad = New System.Windows.Forms.NumericUpDown()
        Me.numImporteNetoxCantidad = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.numPorcentajeDescuento = New System.Windows.Forms.NumericUpDown()
        Me.numImporteDescuentoxCantidad = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numImporteDescuento = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.numCantidad = New NetComponentes.NetNumericUpDown(Me.components)
        Me.numPorcentajeIVA = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numImporteNeto = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numImporte = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numImporteActual = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.numImporteAlicuotaxCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImporteNetoConIvaxCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImporteNetoxCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numPorcentajeDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImporteDescuentoxCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImporteDescuento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPorcentajeIVA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImporteNeto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImporte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImporteActual, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Bar1.Size = New System.Drawing.Size(486, 50)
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
        Me.tabFicha2.Size = New System.Drawing.Size(582, 439)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.txtConcepto)
        Me.tabGeneral.Controls.Add(Me.GroupBox3)
        Me.tabGeneral.Controls.Add(Me.GroupBox2)
        Me.tabGeneral.Controls.Add(Me.GroupBox1)
        Me.tabGeneral.Size = New System.Drawing.Size(472, 285)
        '
        'txtConcepto
        '
        Me.txtConcepto.BackColor = System.Drawing.Color.AliceBlue
        Me.txtConcepto.Enabled = False
        Me.txtConcepto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConcepto.Location = New System.Drawing.Point(6, 6)
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.Size = New System.Drawing.Size(451, 20)
        Me.txtConcepto.TabIndex = 17
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.numImporteAlicuotaxCantidad)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.numImporteNetoConIvaxCantidad)
        Me.GroupBox3.Controls.Add(Me.numImporteNetoxCantidad)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(296, 32)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(161, 177)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Neto:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Importe (sin impuestos):"
        '
        'numImporteAlicuotaxCantidad
        '
        Me.numImporteAlicuotaxCantidad.BackColor = System.Drawing.Color.Pink
        Me.numImporteAlicuotaxCantidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporteAlicuotaxCantidad.DecimalPlaces = 2
        Me.numImporteAlicuotaxCantidad.Enabled = False
        Me.numImporteAlicuotaxCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporteAlicuotaxCantidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.numImporteAlicuotaxCantidad.Location = New System.Drawing.Point(19, 94)
        Me.numImporteAlicuotaxCantidad.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporteAlicuotaxCantidad.Name = "numImporteAlicuotaxCantidad"
        Me.numImporteAlicuotaxCantidad.Size = New System.Drawing.Size(122, 22)
        Me.numImporteAlicuotaxCantidad.TabIndex = 18
        Me.numImporteAlicuotaxCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Impuestos:"
        '
        'numImporteNetoConIvaxCantidad
        '
        Me.numImporteNetoConIvaxCantidad.BackColor = System.Drawing.Color.Pink
        Me.numImporteNetoConIvaxCantidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporteNetoConIvaxCantidad.DecimalPlaces = 2
        Me.numImporteNetoConIvaxCantidad.Enabled = False
        Me.numImporteNetoConIvaxCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporteNetoConIvaxCantidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.numImporteNetoConIvaxCantidad.Location = New System.Drawing.Point(19, 41)
        Me.numImporteNetoConIvaxCantidad.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporteNetoConIvaxCantidad.Name = "numImporteNetoConIvaxCantidad"
        Me.numImporteNetoConIvaxCantidad.Size = New System.Drawing.Size(122, 22)
        Me.numImporteNetoConIvaxCantidad.TabIndex = 17
        Me.numImporteNetoConIvaxCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numImporteNetoxCantidad
        '
        Me.numImporteNetoxCantidad.BackColor = System.Drawing.Color.Pink
        Me.numImporteNetoxCantidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporteNetoxCantidad.DecimalPlaces = 2
        Me.numImporteNetoxCantidad.Enabled = False
        Me.numImporteNetoxCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporteNetoxCantidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.numImporteNetoxCantidad.Location = New System.Drawing.Point(19, 145)
        Me.numImporteNetoxCantidad.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporteNetoxCantidad.Name = "numImporteNetoxCantidad"
        Me.numImporteNetoxCantidad.Size = New System.Drawing.Size(122, 22)
        Me.numImporteNetoxCantidad.TabIndex = 8
        Me.numImporteNetoxCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Importe Total:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.numPorcentajeDescuento)
        Me.GroupBox2.Controls.Add(Me.numImporteDescuentoxCantidad)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.numImporteDescuento)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 215)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(452, 71)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Descuento:"
        '
        'numPorcentajeDescuento
        '
        Me.numPorcentajeDescuento.BackColor = System.Drawing.Color.White
        Me.numPorcentajeDescuento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numPorcentajeDescuento.DecimalPlaces = 2
        Me.numPorcentajeDescuento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPorcentajeDescuento.Location = New System.Drawing.Point(159, 35)
        Me.numPorcentajeDescuento.Name = "numPorcentajeDescuento"
        Me.numPorcentajeDescuento.Size = New System.Drawing.Size(122, 22)
        Me.numPorcentajeDescuento.TabIndex = 12
        Me.numPorcentajeDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numImporteDescuentoxCantidad
        '
        Me.numImporteDescuentoxCantidad.BackColor = System.Drawing.Color.Pink
        Me.numImporteDescuentoxCantidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporteDescuentoxCantidad.DecimalPlaces = 2
        Me.numImporteDescuentoxCantidad.Enabled = False
        Me.numImporteDescuentoxCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporteDescuentoxCantidad.Location = New System.Drawing.Point(310, 35)
        Me.numImporteDescuentoxCantidad.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporteDescuentoxCantidad.Name = "numImporteDescuentoxCantidad"
        Me.numImporteDescuentoxCantidad.Size = New System.Drawing.Size(122, 22)
        Me.numImporteDescuentoxCantidad.TabIndex = 10
        Me.numImporteDescuentoxCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(307, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Importe descuento Total:"
        '
        'numImporteDescuento
        '
        Me.numImporteDescuento.BackColor = System.Drawing.Color.White
        Me.numImporteDescuento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporteDescuento.DecimalPlaces = 2
        Me.numImporteDescuento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporteDescuento.Location = New System.Drawing.Point(10, 35)
        Me.numImporteDescuento.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporteDescuento.Name = "numImporteDescuento"
        Me.numImporteDescuento.Size = New System.Drawing.Size(122, 22)
        Me.numImporteDescuento.TabIndex = 6
        Me.numImporteDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(160, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "% Porcentaje :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Importe descuento x unid.:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.numCantidad)
        Me.GroupBox1.Controls.Add(Me.numPorcentajeIVA)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.numImporteNeto)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.numImporte)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.numImporteActual)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(284, 177)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Importe unitario:"
        '
        'numCantidad
        '
        Me.numCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCantidad.Location = New System.Drawing.Point(145, 41)
        Me.numCantidad.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCantidad.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numCantidad.Name = "numCantidad"
        Me.numCantidad.Size = New System.Drawing.Size(119, 22)
        Me.numCantidad.SoloNumeros = True
        Me.numCantidad.TabIndex = 2
        Me.numCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numCantidad.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numPorcentajeIVA
        '
        Me.numPorcentajeIVA.BackColor = System.Drawing.Color.AliceBlue
        Me.numPorcentajeIVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numPorcentajeIVA.DecimalPlaces = 2
        Me.numPorcentajeIVA.Enabled = False
        Me.numPorcentajeIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPorcentajeIVA.Location = New System.Drawing.Point(6, 145)
        Me.numPorcentajeIVA.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPorcentajeIVA.Name = "numPorcentajeIVA"
        Me.numPorcentajeIVA.Size = New System.Drawing.Size(122, 22)
        Me.numPorcentajeIVA.TabIndex = 14
        Me.numPorcentajeIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "% Alicuota:"
        '
        'numImporteNeto
        '
        Me.numImporteNeto.BackColor = System.Drawing.Color.AliceBlue
        Me.numImporteNeto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporteNeto.DecimalPlaces = 2
        Me.numImporteNeto.Enabled = False
        Me.numImporteNeto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporteNeto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.numImporteNeto.Location = New System.Drawing.Point(145, 94)
        Me.numImporteNeto.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporteNeto.Name = "numImporteNeto"
        Me.numImporteNeto.Size = New System.Drawing.Size(119, 22)
        Me.numImporteNeto.TabIndex = 10
        Me.numImporteNeto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(139, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Importe Neto x unid.:"
        '
        'numImporte
        '
        Me.numImporte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporte.DecimalPlaces = 2
        Me.numImporte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporte.Location = New System.Drawing.Point(6, 41)
        Me.numImporte.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporte.Name = "numImporte"
        Me.numImporte.Size = New System.Drawing.Size(122, 22)
        Me.numImporte.TabIndex = 6
        Me.numImporte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Importe:"
        '
        'numImporteActual
        '
        Me.numImporteActual.BackColor = System.Drawing.Color.AliceBlue
        Me.numImporteActual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numImporteActual.DecimalPlaces = 2
        Me.numImporteActual.Enabled = False
        Me.numImporteActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numImporteActual.Location = New System.Drawing.Point(6, 94)
        Me.numImporteActual.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numImporteActual.Name = "numImporteActual"
        Me.numImporteActual.Size = New System.Drawing.Size(122, 22)
        Me.numImporteActual.TabIndex = 4
        Me.numImporteActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Importe actual:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(142, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Cantidad:"
        '
        'frmFacturadorConceptosEdicion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 389)
        Me.Name = "frmFacturadorConceptosEdicion"
        Me.Text = "frmFacturadorConceptosEdicion"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.numImporteAlicuotaxCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImporteNetoConIvaxCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImporteNetoxCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.numPorcentajeDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImporteDescuentoxCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImporteDescuento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPorcentajeIVA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImporteNeto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImporte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImporteActual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtConcepto As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents numImporteNetoxCantidad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents numImporteDescuentoxCantidad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numImporteDescuento As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents numImporteNeto As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numImporte As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numImporteActual As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numPorcentajeIVA As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numImporteAlicuotaxCantidad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numImporteNetoConIvaxCantidad As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCantidad As NetComponentes.NetNumericUpDown
    Friend WithEvents numPorcentajeDescuento As System.Windows.Forms.NumericUpDown
End Class
