<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConceptos
    Inherits torrotia.frmABM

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
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.dsFormConceptos = New torrotia.dsConceptos()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblGruposConceptos = New System.Windows.Forms.Label()
        Me.boxGruposConceptos = New NetComponentes.NetComboBox(Me.components)
        Me.lblTiposConceptos = New System.Windows.Forms.Label()
        Me.boxTiposConceptos = New NetComponentes.NetComboBox(Me.components)
        Me.lblTiposAlicuotas = New System.Windows.Forms.Label()
        Me.boxTiposAlicuotas = New NetComponentes.NetComboBox(Me.components)
        Me.lblImpUnitario = New System.Windows.Forms.Label()
        Me.numImpUnitario = New System.Windows.Forms.NumericUpDown()
        Me.lblTiposUnidades = New System.Windows.Forms.Label()
        Me.boxTiposUnidades = New NetComponentes.NetComboBox(Me.components)
        Me.lblCantUnidades = New System.Windows.Forms.Label()
        Me.numCantUnidades = New System.Windows.Forms.NumericUpDown()
        Me.lblUsaImporteCalculado = New System.Windows.Forms.Label()
        Me.chkUsaImporteCalculado = New System.Windows.Forms.CheckBox()
        Me.lblActivo = New System.Windows.Forms.Label()
        Me.chkActivo = New System.Windows.Forms.CheckBox()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImpUnitario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCantUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        Me.tbEdicion.Controls.Add(Me.lblGruposConceptos)
        Me.tbEdicion.Controls.Add(Me.boxGruposConceptos)
        Me.tbEdicion.Controls.Add(Me.lblTiposConceptos)
        Me.tbEdicion.Controls.Add(Me.boxTiposConceptos)
        Me.tbEdicion.Controls.Add(Me.lblTiposAlicuotas)
        Me.tbEdicion.Controls.Add(Me.boxTiposAlicuotas)
        Me.tbEdicion.Controls.Add(Me.lblImpUnitario)
        Me.tbEdicion.Controls.Add(Me.numImpUnitario)
        Me.tbEdicion.Controls.Add(Me.lblTiposUnidades)
        Me.tbEdicion.Controls.Add(Me.boxTiposUnidades)
        Me.tbEdicion.Controls.Add(Me.lblCantUnidades)
        Me.tbEdicion.Controls.Add(Me.numCantUnidades)
        Me.tbEdicion.Controls.Add(Me.lblUsaImporteCalculado)
        Me.tbEdicion.Controls.Add(Me.chkUsaImporteCalculado)
        Me.tbEdicion.Controls.Add(Me.lblActivo)
        Me.tbEdicion.Controls.Add(Me.chkActivo)
        Me.tbEdicion.AutoScroll = True
        '
        'txtBuscar
        '
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.Letras
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(0, 0)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(467, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 7
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.Varchar
        '
        'dsFormConceptos
        '
        Me.dsFormConceptos.DataSetName = "dsConceptos"
        Me.dsFormConceptos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 24)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.TabIndex = 1
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.ArchivoFiltro = Nothing
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(160, 20)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(364, 22)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 2
        Me.txtDescripcion.TablaCampo = Nothing
        Me.txtDescripcion.TablaNombre = Nothing
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'lblGruposConceptos
        '
        Me.lblGruposConceptos.AutoSize = True
        Me.lblGruposConceptos.Location = New System.Drawing.Point(15, 52)
        Me.lblGruposConceptos.Name = "lblGruposConceptos"
        Me.lblGruposConceptos.TabIndex = 3
        Me.lblGruposConceptos.Text = "Grupo:"
        '
        'boxGruposConceptos
        '
        Me.boxGruposConceptos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxGruposConceptos.EsRequerido = True
        Me.boxGruposConceptos.FormattingEnabled = True
        Me.boxGruposConceptos.Location = New System.Drawing.Point(160, 48)
        Me.boxGruposConceptos.ModoBusqueda = False
        Me.boxGruposConceptos.Name = "boxGruposConceptos"
        Me.boxGruposConceptos.Size = New System.Drawing.Size(364, 21)
        Me.boxGruposConceptos.TabIndex = 4
        Me.boxGruposConceptos.TablaCampo = Nothing
        Me.boxGruposConceptos.TablaNombre = Nothing
        '
        'lblTiposConceptos
        '
        Me.lblTiposConceptos.AutoSize = True
        Me.lblTiposConceptos.Location = New System.Drawing.Point(15, 80)
        Me.lblTiposConceptos.Name = "lblTiposConceptos"
        Me.lblTiposConceptos.TabIndex = 5
        Me.lblTiposConceptos.Text = "Tipo:"
        '
        'boxTiposConceptos
        '
        Me.boxTiposConceptos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposConceptos.EsRequerido = True
        Me.boxTiposConceptos.FormattingEnabled = True
        Me.boxTiposConceptos.Location = New System.Drawing.Point(160, 76)
        Me.boxTiposConceptos.ModoBusqueda = False
        Me.boxTiposConceptos.Name = "boxTiposConceptos"
        Me.boxTiposConceptos.Size = New System.Drawing.Size(364, 21)
        Me.boxTiposConceptos.TabIndex = 6
        Me.boxTiposConceptos.TablaCampo = Nothing
        Me.boxTiposConceptos.TablaNombre = Nothing
        '
        'lblTiposAlicuotas
        '
        Me.lblTiposAlicuotas.AutoSize = True
        Me.lblTiposAlicuotas.Location = New System.Drawing.Point(15, 108)
        Me.lblTiposAlicuotas.Name = "lblTiposAlicuotas"
        Me.lblTiposAlicuotas.TabIndex = 7
        Me.lblTiposAlicuotas.Text = "Alícuota:"
        '
        'boxTiposAlicuotas
        '
        Me.boxTiposAlicuotas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposAlicuotas.EsRequerido = True
        Me.boxTiposAlicuotas.FormattingEnabled = True
        Me.boxTiposAlicuotas.Location = New System.Drawing.Point(160, 104)
        Me.boxTiposAlicuotas.ModoBusqueda = False
        Me.boxTiposAlicuotas.Name = "boxTiposAlicuotas"
        Me.boxTiposAlicuotas.Size = New System.Drawing.Size(364, 21)
        Me.boxTiposAlicuotas.TabIndex = 8
        Me.boxTiposAlicuotas.TablaCampo = Nothing
        Me.boxTiposAlicuotas.TablaNombre = Nothing
        '
        'lblImpUnitario
        '
        Me.lblImpUnitario.AutoSize = True
        Me.lblImpUnitario.Location = New System.Drawing.Point(15, 136)
        Me.lblImpUnitario.Name = "lblImpUnitario"
        Me.lblImpUnitario.TabIndex = 9
        Me.lblImpUnitario.Text = "Importe unitario:"
        '
        'numImpUnitario
        '
        Me.numImpUnitario.DecimalPlaces = 2
        Me.numImpUnitario.Location = New System.Drawing.Point(160, 132)
        Me.numImpUnitario.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.numImpUnitario.Name = "numImpUnitario"
        Me.numImpUnitario.Size = New System.Drawing.Size(120, 20)
        Me.numImpUnitario.TabIndex = 10
        Me.numImpUnitario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTiposUnidades
        '
        Me.lblTiposUnidades.AutoSize = True
        Me.lblTiposUnidades.Location = New System.Drawing.Point(15, 164)
        Me.lblTiposUnidades.Name = "lblTiposUnidades"
        Me.lblTiposUnidades.TabIndex = 11
        Me.lblTiposUnidades.Text = "Unidad:"
        '
        'boxTiposUnidades
        '
        Me.boxTiposUnidades.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposUnidades.EsRequerido = False
        Me.boxTiposUnidades.FormattingEnabled = True
        Me.boxTiposUnidades.Location = New System.Drawing.Point(160, 160)
        Me.boxTiposUnidades.ModoBusqueda = False
        Me.boxTiposUnidades.Name = "boxTiposUnidades"
        Me.boxTiposUnidades.Size = New System.Drawing.Size(364, 21)
        Me.boxTiposUnidades.TabIndex = 12
        Me.boxTiposUnidades.TablaCampo = Nothing
        Me.boxTiposUnidades.TablaNombre = Nothing
        '
        'lblCantUnidades
        '
        Me.lblCantUnidades.AutoSize = True
        Me.lblCantUnidades.Location = New System.Drawing.Point(15, 192)
        Me.lblCantUnidades.Name = "lblCantUnidades"
        Me.lblCantUnidades.TabIndex = 13
        Me.lblCantUnidades.Text = "Cantidad de unidades:"
        '
        'numCantUnidades
        '
        Me.numCantUnidades.Location = New System.Drawing.Point(160, 188)
        Me.numCantUnidades.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numCantUnidades.Name = "numCantUnidades"
        Me.numCantUnidades.Size = New System.Drawing.Size(120, 20)
        Me.numCantUnidades.TabIndex = 14
        Me.numCantUnidades.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUsaImporteCalculado
        '
        Me.lblUsaImporteCalculado.AutoSize = True
        Me.lblUsaImporteCalculado.Location = New System.Drawing.Point(15, 220)
        Me.lblUsaImporteCalculado.Name = "lblUsaImporteCalculado"
        Me.lblUsaImporteCalculado.TabIndex = 15
        Me.lblUsaImporteCalculado.Text = "Usa importe calculado:"
        '
        'chkUsaImporteCalculado
        '
        Me.chkUsaImporteCalculado.AutoSize = True
        Me.chkUsaImporteCalculado.Location = New System.Drawing.Point(160, 220)
        Me.chkUsaImporteCalculado.Name = "chkUsaImporteCalculado"
        Me.chkUsaImporteCalculado.Size = New System.Drawing.Size(15, 14)
        Me.chkUsaImporteCalculado.TabIndex = 16
        Me.chkUsaImporteCalculado.UseVisualStyleBackColor = True
        '
        'lblActivo
        '
        Me.lblActivo.AutoSize = True
        Me.lblActivo.Location = New System.Drawing.Point(15, 248)
        Me.lblActivo.Name = "lblActivo"
        Me.lblActivo.TabIndex = 17
        Me.lblActivo.Text = "Activo:"
        '
        'chkActivo
        '
        Me.chkActivo.AutoSize = True
        Me.chkActivo.Location = New System.Drawing.Point(160, 248)
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Size = New System.Drawing.Size(15, 14)
        Me.chkActivo.TabIndex = 18
        Me.chkActivo.UseVisualStyleBackColor = True
        '
        'frmConceptos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 407)
        Me.Name = "frmConceptos"
        Me.Text = "Conceptos / "
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImpUnitario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCantUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormConceptos As torrotia.dsConceptos
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblGruposConceptos As System.Windows.Forms.Label
    Friend WithEvents boxGruposConceptos As NetComponentes.NetComboBox
    Friend WithEvents lblTiposConceptos As System.Windows.Forms.Label
    Friend WithEvents boxTiposConceptos As NetComponentes.NetComboBox
    Friend WithEvents lblTiposAlicuotas As System.Windows.Forms.Label
    Friend WithEvents boxTiposAlicuotas As NetComponentes.NetComboBox
    Friend WithEvents lblImpUnitario As System.Windows.Forms.Label
    Friend WithEvents numImpUnitario As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTiposUnidades As System.Windows.Forms.Label
    Friend WithEvents boxTiposUnidades As NetComponentes.NetComboBox
    Friend WithEvents lblCantUnidades As System.Windows.Forms.Label
    Friend WithEvents numCantUnidades As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblUsaImporteCalculado As System.Windows.Forms.Label
    Friend WithEvents chkUsaImporteCalculado As System.Windows.Forms.CheckBox
    Friend WithEvents lblActivo As System.Windows.Forms.Label
    Friend WithEvents chkActivo As System.Windows.Forms.CheckBox

End Class
