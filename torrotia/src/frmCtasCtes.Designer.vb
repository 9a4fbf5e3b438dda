<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCtasCtes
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
        Me.dsFormCtasCtes = New torrotia.dsCtasCtes()
        Me.lblPersona = New System.Windows.Forms.Label()
        Me.boxPersonas = New NetComponentes.NetComboBox(Me.components)
        Me.lblImpLimite = New System.Windows.Forms.Label()
        Me.numImpLimite = New System.Windows.Forms.NumericUpDown()
        Me.lblPorAdicional = New System.Windows.Forms.Label()
        Me.numPorAdicional = New System.Windows.Forms.NumericUpDown()
        Me.lblActivo = New System.Windows.Forms.Label()
        Me.chkActivo = New System.Windows.Forms.CheckBox()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormCtasCtes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numImpLimite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPorAdicional, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblPersona)
        Me.tbEdicion.Controls.Add(Me.boxPersonas)
        Me.tbEdicion.Controls.Add(Me.lblImpLimite)
        Me.tbEdicion.Controls.Add(Me.numImpLimite)
        Me.tbEdicion.Controls.Add(Me.lblPorAdicional)
        Me.tbEdicion.Controls.Add(Me.numPorAdicional)
        Me.tbEdicion.Controls.Add(Me.lblActivo)
        Me.tbEdicion.Controls.Add(Me.chkActivo)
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
        'dsFormCtasCtes
        '
        Me.dsFormCtasCtes.DataSetName = "dsCtasCtes"
        Me.dsFormCtasCtes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblPersona
        '
        Me.lblPersona.AutoSize = True
        Me.lblPersona.Location = New System.Drawing.Point(15, 24)
        Me.lblPersona.Name = "lblPersona"
        Me.lblPersona.TabIndex = 1
        Me.lblPersona.Text = "Persona:"
        '
        'boxPersonas
        '
        Me.boxPersonas.BackColor = System.Drawing.Color.White
        Me.boxPersonas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPersonas.EsRequerido = True
        Me.boxPersonas.FormattingEnabled = True
        Me.boxPersonas.Location = New System.Drawing.Point(160, 20)
        Me.boxPersonas.ModoBusqueda = False
        Me.boxPersonas.Name = "boxPersonas"
        Me.boxPersonas.Size = New System.Drawing.Size(364, 21)
        Me.boxPersonas.TabIndex = 2
        Me.boxPersonas.TablaCampo = Nothing
        Me.boxPersonas.TablaNombre = Nothing
        '
        'lblImpLimite
        '
        Me.lblImpLimite.AutoSize = True
        Me.lblImpLimite.Location = New System.Drawing.Point(15, 52)
        Me.lblImpLimite.Name = "lblImpLimite"
        Me.lblImpLimite.TabIndex = 3
        Me.lblImpLimite.Text = "Importe límite:"
        '
        'numImpLimite
        '
        Me.numImpLimite.DecimalPlaces = 2
        Me.numImpLimite.Location = New System.Drawing.Point(160, 48)
        Me.numImpLimite.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.numImpLimite.Name = "numImpLimite"
        Me.numImpLimite.Size = New System.Drawing.Size(120, 20)
        Me.numImpLimite.TabIndex = 4
        Me.numImpLimite.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPorAdicional
        '
        Me.lblPorAdicional.AutoSize = True
        Me.lblPorAdicional.Location = New System.Drawing.Point(15, 80)
        Me.lblPorAdicional.Name = "lblPorAdicional"
        Me.lblPorAdicional.TabIndex = 5
        Me.lblPorAdicional.Text = "% Adicional:"
        '
        'numPorAdicional
        '
        Me.numPorAdicional.DecimalPlaces = 2
        Me.numPorAdicional.Location = New System.Drawing.Point(160, 76)
        Me.numPorAdicional.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numPorAdicional.Name = "numPorAdicional"
        Me.numPorAdicional.Size = New System.Drawing.Size(120, 20)
        Me.numPorAdicional.TabIndex = 6
        Me.numPorAdicional.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblActivo
        '
        Me.lblActivo.AutoSize = True
        Me.lblActivo.Location = New System.Drawing.Point(15, 108)
        Me.lblActivo.Name = "lblActivo"
        Me.lblActivo.TabIndex = 7
        Me.lblActivo.Text = "Activo:"
        '
        'chkActivo
        '
        Me.chkActivo.AutoSize = True
        Me.chkActivo.Location = New System.Drawing.Point(160, 108)
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Size = New System.Drawing.Size(15, 14)
        Me.chkActivo.TabIndex = 8
        Me.chkActivo.UseVisualStyleBackColor = True
        '
        'frmCtasCtes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 407)
        Me.Name = "frmCtasCtes"
        Me.Text = "Cuentas Corrientes / "
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormCtasCtes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numImpLimite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPorAdicional, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormCtasCtes As torrotia.dsCtasCtes
    Friend WithEvents lblPersona As System.Windows.Forms.Label
    Friend WithEvents boxPersonas As NetComponentes.NetComboBox
    Friend WithEvents lblImpLimite As System.Windows.Forms.Label
    Friend WithEvents numImpLimite As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPorAdicional As System.Windows.Forms.Label
    Friend WithEvents numPorAdicional As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblActivo As System.Windows.Forms.Label
    Friend WithEvents chkActivo As System.Windows.Forms.CheckBox

End Class
