<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTiposUnidades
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
        Me.lblValor = New System.Windows.Forms.Label()
        Me.numValor = New System.Windows.Forms.NumericUpDown()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormConceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numValor, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tbEdicion.Controls.Add(Me.lblValor)
        Me.tbEdicion.Controls.Add(Me.numValor)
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
        'lblValor
        '
        Me.lblValor.AutoSize = True
        Me.lblValor.Location = New System.Drawing.Point(15, 52)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.TabIndex = 3
        Me.lblValor.Text = "Valor:"
        '
        'numValor
        '
        Me.numValor.DecimalPlaces = 2
        Me.numValor.Location = New System.Drawing.Point(160, 48)
        Me.numValor.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.numValor.Name = "numValor"
        Me.numValor.Size = New System.Drawing.Size(120, 20)
        Me.numValor.TabIndex = 4
        Me.numValor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmTiposUnidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 407)
        Me.Name = "frmTiposUnidades"
        Me.Text = "Tipos de Unidades / "
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numValor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormConceptos As torrotia.dsConceptos
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblValor As System.Windows.Forms.Label
    Friend WithEvents numValor As System.Windows.Forms.NumericUpDown

End Class
